''' <summary>
''' Form class with no members or handlers declared in this body.
''' </summary>
Public Class frmCustomersViewFormulasFromAppts
End Class
