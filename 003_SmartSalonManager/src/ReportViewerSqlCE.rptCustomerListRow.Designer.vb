Option Strict Off
Option Explicit On

Partial Public Class ReportViewerSqlCE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptCustomerLastVisitRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptCustomerLastVisit As rptCustomerLastVisitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisit.Logo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'rptCustomerLastVisit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisit.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisit.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNameNull()
            Me(Me.tablerptCustomerLastVisit.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisit.ContactPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPhoneNull()
            Me(Me.tablerptCustomerLastVisit.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastVisitNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisit.LastVisitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastVisitNull()
            Me(Me.tablerptCustomerLastVisit.LastVisitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisit.BusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNameNull()
            Me(Me.tablerptCustomerLastVisit.BusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisit.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo1Null()
            Me(Me.tablerptCustomerLastVisit.Logo1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class rptCustomerListRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptCustomerList As rptCustomerListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptCustomerList = CType(Me.Table,rptCustomerListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablerptCustomerList.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablerptCustomerList.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerList.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'rptCustomerList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerList.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HomePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerList.HomePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HomePhone' in table 'rptCustomerList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerList.HomePhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CellPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerList.CellPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CellPhone' in table 'rptCustomerList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerList.CellPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerList.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'rptCustomerList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerList.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerList.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'rptCustomerList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerList.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerList.Logo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'rptCustomerList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerList.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerList.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNameNull()
            Me(Me.tablerptCustomerList.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHomePhoneNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerList.HomePhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHomePhoneNull()
            Me(Me.tablerptCustomerList.HomePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellPhoneNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerList.CellPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellPhoneNull()
            Me(Me.tablerptCustomerList.CellPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerList.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tablerptCustomerList.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerList.BusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNameNull()
            Me(Me.tablerptCustomerList.BusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tablerptCustomerList.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo1Null()
            Me(Me.tablerptCustomerList.Logo1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class rptNoShowsRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptNoShows As rptNoShowsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptNoShows = CType(Me.Table,rptNoShowsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablerptNoShows.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablerptNoShows.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoShowDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptNoShows.NoShowDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoShowDate' in table 'rptNoShows' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptNoShows.NoShowDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoShowTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptNoShows.NoShowTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoShowTime' in table 'rptNoShows' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptNoShows.NoShowTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptNoShows.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'rptNoShows' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptNoShows.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Services() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptNoShows.ServicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Services' in table 'rptNoShows' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptNoShows.ServicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptNoShows.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'rptNoShows' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptNoShows.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptNoShows.Logo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'rptNoShows' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptNoShows.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoShowDateNull() As Boolean
            Return Me.IsNull(Me.tablerptNoShows.NoShowDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoShowDateNull()
            Me(Me.tablerptNoShows.NoShowDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoShowTimeNull() As Boolean
            Return Me.IsNull(Me.tablerptNoShows.NoShowTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoShowTimeNull()
            Me(Me.tablerptNoShows.NoShowTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tablerptNoShows.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNameNull()
            Me(Me.tablerptNoShows.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServicesNull() As Boolean
            Return Me.IsNull(Me.tablerptNoShows.ServicesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServicesNull()
            Me(Me.tablerptNoShows.ServicesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tablerptNoShows.BusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNameNull()
            Me(Me.tablerptNoShows.BusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tablerptNoShows.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo1Null()
            Me(Me.tablerptNoShows.Logo1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class rptCustomerVisitsRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptCustomerVisits As rptCustomerVisitsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptCustomerVisits = CType(Me.Table,rptCustomerVisitsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablerptCustomerVisits.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablerptCustomerVisits.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerVisits.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'rptCustomerVisits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerVisits.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateVisited() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerVisits.DateVisitedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateVisited' in table 'rptCustomerVisits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerVisits.DateVisitedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeVisited() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerVisits.TimeVisitedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeVisited' in table 'rptCustomerVisits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerVisits.TimeVisitedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Service() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerVisits.ServiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Service' in table 'rptCustomerVisits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerVisits.ServiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerVisits.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'rptCustomerVisits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerVisits.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerVisits.Logo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'rptCustomerVisits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerVisits.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerVisits.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNameNull()
            Me(Me.tablerptCustomerVisits.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateVisitedNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerVisits.DateVisitedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateVisitedNull()
            Me(Me.tablerptCustomerVisits.DateVisitedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeVisitedNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerVisits.TimeVisitedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeVisitedNull()
            Me(Me.tablerptCustomerVisits.TimeVisitedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServiceNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerVisits.ServiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServiceNull()
            Me(Me.tablerptCustomerVisits.ServiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerVisits.BusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNameNull()
            Me(Me.tablerptCustomerVisits.BusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tablerptCustomerVisits.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo1Null()
            Me(Me.tablerptCustomerVisits.Logo1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class rptEmployeeListRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptEmployeeList As rptEmployeeListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptEmployeeList = CType(Me.Table,rptEmployeeListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablerptEmployeeList.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablerptEmployeeList.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeList.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'rptEmployeeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeList.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Department() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeList.DepartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Department' in table 'rptEmployeeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeList.DepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HomePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeList.HomePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HomePhone' in table 'rptEmployeeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeList.HomePhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CellPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeList.CellPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CellPhone' in table 'rptEmployeeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeList.CellPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeList.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'rptEmployeeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeList.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeList.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'rptEmployeeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeList.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptEmployeeList.Logo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'rptEmployeeList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptEmployeeList.Logo1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
