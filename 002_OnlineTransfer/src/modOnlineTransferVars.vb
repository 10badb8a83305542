''' <summary>
''' Values of this transfer run shared by the forms and modules: the account, the arguments and the
''' online database.
''' </summary>
Module modOnlineTransferVars
    Public intPublicSYSAFENCustomerID As Integer
    Public strPublicAppInitialstoXFR As String
    Public strPublicAppIDtoXFR As String
    Public strPublicOnlineConnectionString As String
End Module
