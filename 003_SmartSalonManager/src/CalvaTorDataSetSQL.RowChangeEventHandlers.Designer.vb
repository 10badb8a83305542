Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSetSQL
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub rptTotalTipsmelraVioRowChangeEventHandler(ByVal sender As Object, ByVal e As rptTotalTipsmelraVioRowChangeEvent)
    
    Public Delegate Sub rptSalesTicketsContainingmelraVioRowChangeEventHandler(ByVal sender As Object, ByVal e As rptSalesTicketsContainingmelraVioRowChangeEvent)
    
End Class
