Partial Public Class CalvaTorDataSet3
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TipsMainRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TipsMainRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TipsMainRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TipsMainRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub CustomersMainRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomersMainRowChangeEvent)
    
    Public Delegate Sub EmployeesMainRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployeesMainRowChangeEvent)
    
    Public Delegate Sub ItemsMainSalonRowChangeEventHandler(ByVal sender As Object, ByVal e As ItemsMainSalonRowChangeEvent)
    
    Public Delegate Sub SalesItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As SalesItemsRowChangeEvent)
    
    Public Delegate Sub SalesMainRowChangeEventHandler(ByVal sender As Object, ByVal e As SalesMainRowChangeEvent)
    
    Public Delegate Sub SuppliersMainRowChangeEventHandler(ByVal sender As Object, ByVal e As SuppliersMainRowChangeEvent)
    
    Public Delegate Sub TipsMainRowChangeEventHandler(ByVal sender As Object, ByVal e As TipsMainRowChangeEvent)
    
End Class
