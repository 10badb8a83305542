Module modUtils
    Private strExistingAppID As String
    Private booExitFirstRun As Boolean
    Private booAllowAccess As Boolean
    ''' <summary>
    ''' Shared by every procedure here that does not declare its own strSQL. A procedure that builds
    ''' text in it and then calls another such procedure loses that text, so build the statement
    ''' after any such call.
    ''' </summary>
    Private strSQL As String
    Private strAppType As String
    Private strModuleToAccess As String
    Private strSoftwareExpiredMessage As String
    Private strMultiUser As String
    Private intMultiUser As Integer
    Private DBGetSet As New DBGetSet
    Private TranslateDates As New TranslateDates
    Private int1OMinuteCounter As Integer
    Public strOrderType As String

    ''' <summary>
    ''' Inserts a placeholder row and returns its ID. Returns 0 when no tagged row is found or the
    ''' read fails.
    ''' </summary>
    Function GetMainIDNoAppID(ByVal TableName As String, ByVal FieldName As String)
        'This procedure inserts a placeholder row into the table and returns its ID
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpMainID As Object = 0

        strSQL = "Insert into " & TableName & " ("
        strSQL = strSQL & FieldName & ""
        strSQL = strSQL & ") Values ( "
        ' The new row is tagged with "*" followed by the login ID in FieldName so it can be found
        ' again below. The lookup takes the first row carrying that tag. The caller must overwrite
        ' FieldName before the next call, or a later call may get this row back instead of its
        ' own.
        strSQL = strSQL & "'" & "*" & strPublicLoginID & "')"

        RunSQL(strSQL, "modUtils:" & System.Reflection.MethodBase.GetCurrentMethod.Name)

        ' Zero seconds becomes Thread.Sleep(0), which only gives up the rest of the thread's time
        ' slice and adds no real wait.
        PauseTime(0)

        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            ' This local strSQL shadows the module-level one that held the insert above.
            strSQL = "select ID from " & TableName & " where " & FieldName & "=" & "'" & "*" & strPublicLoginID & "'"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpMainID = objDR.Item("ID")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Return TmpMainID
    End Function
    ''' <summary>
    ''' True when the connection opens and SettingsMain can be queried, even if the table holds no
    ''' rows. Any error returns False.
    ''' </summary>
    Function ValidDBConnection(ByVal ConnectionString As String)
        Dim TmpValidConnect As Object = True
        'Returns True if can connect
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID from SettingsMain"
            objcon = New SqlServerCe.SqlCeConnection(ConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            TmpValidConnect = False
        End Try
        Return TmpValidConnect
    End Function
    Function GetCustomerName(ByVal CustomerID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpCustomerName As Object = "Unknown"
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, FirstName, LastName from CustomersMain where ID=" & CustomerID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                ' & treats a null FirstName or LastName as empty text, so a missing part leaves
                ' the other name and a space. "Unknown" comes back only when no row matches or the
                ' read fails.
                TmpCustomerName = objDR.Item("FirstName") & " " & objDR.Item("LastName")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpCustomerName
    End Function
    Function GetEmployeeCommission(ByVal EmployeeID As Integer, ByVal CommissionType As String, ByVal Amount As Double)
        Dim TmpCommish As Object = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, ServiceCommission, ProductCommission from EmployeesMain where ID=" & EmployeeID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read = True Then
                Select Case CommissionType
                    Case "Service"
                        ' The stored rate is used directly as a multiplier, so a 15% commission
                        ' must be stored as 0.15. A rate of 0.15 on 33.33 gives 4.9995, returned
                        ' as 5. Any CommissionType other than "Service" or "Product" returns 0.
                        TmpCommish = Math.Round(Val("" & objDR.Item("ServiceCommission")) * Amount, 2)
                    Case "Product"
                        TmpCommish = Math.Round(Val("" & objDR.Item("ProductCommission")) * Amount, 2)
                End Select
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpCommish
    End Function
    Function GetCategoryIDFromServiceID(ByVal ServiceID As Integer)
        Dim TmpCategoryID As Object = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, CategoryID from ItemsMainSalon where ID=" & ServiceID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                ' Prefixing "" turns a null field into an empty string. Val turns that, or any
                ' non-numeric text, into 0, so a service with no category returns 0.
                TmpCategoryID = Val("" & objDR.Item("CategoryID"))
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpCategoryID
    End Function
    Function GetCategoryIDFromTanPkgID(ByVal TanPkgID As Integer)
        Dim TmpCategoryID As Object = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, CategoryID from TanningPackages" & strPublicAppInitials & " where ID=" & TanPkgID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                ' The raw field is returned here, so a null CategoryID comes back as DBNull rather
                ' than the 0 that GetCategoryIDFromServiceID gives.
                TmpCategoryID = objDR.Item("CategoryID")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpCategoryID
    End Function
    Function GetCategoryName(ByVal CategoryID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpCategoryName As Object = "Unknown"
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, CategoryName from ServiceCategoriesMain where ID=" & CategoryID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpCategoryName = objDR.Item("CategoryName")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpCategoryName
    End Function
    Function GetCategoryColor(ByVal CategoryID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpCategoryColor As Object = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, Color from ServiceCategoriesMain where ID=" & CategoryID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpCategoryColor = Val("" & objDR.Item("Color"))
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpCategoryColor
    End Function
    Function GetTanningCategoryName(ByVal CategoryID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpCategoryName As Object = "Unknown"
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, CategoryName from TanningCategories" & strPublicAppInitials & " where ID=" & CategoryID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpCategoryName = objDR.Item("CategoryName")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpCategoryName
    End Function
    Function GetTanningCategoryColor(ByVal CategoryID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpCategoryColor As Object = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, Color from TanningCategories" & strPublicAppInitials & " where ID=" & CategoryID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                ' The raw field is returned, so a null Color comes back as DBNull where
                ' GetCategoryColor gives 0.
                TmpCategoryColor = objDR.Item("Color")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpCategoryColor
    End Function
    Function GetEmployeeName(ByVal EmployeeID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpEmployeeName As Object = "Unknown"
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, FirstName, LastName from EmployeesMain where ID=" & EmployeeID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpEmployeeName = objDR.Item("FirstName") & " " & objDR.Item("LastName")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpEmployeeName
    End Function
    Function GetServiceNameName(ByVal ServiceID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpCustomerName As Object = "Unknown"
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, FirstName, LastName from CustomersMain where ID=" & ServiceID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpCustomerName = objDR.Item("FirstName") & " " & objDR.Item("LastName")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpCustomerName
    End Function
    Function GetItemName(ByVal ItemCode)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpItemName As Object = "Unknown"
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            ' Doubling each single quote keeps a quote in the value inside the SQL string literal.
            strSQL = "Select ID, ItemName from ItemsMainSalon where ItemCode='" & Replace("" & ItemCode, "'", "''") & "'"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpItemName = objDR.Item("ItemName")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpItemName
    End Function
    Function GetNumberValue(ByVal TableName As String, ByVal FieldName As String, ByVal ID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpReturnNumValue As Object = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            ' TableName and FieldName go into the SQL text as they are, so callers pass table and
            ' column names from code. Returns 0 when no row matches or the value is null or
            ' non-numeric.
            strSQL = "Select ID, " & FieldName & " from " & TableName & " where ID=" & ID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpReturnNumValue = Val("" & objDR(FieldName))
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpReturnNumValue
    End Function
    Function GetStringValue(ByVal TableName As String, ByVal FieldName As String, ByVal ID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpReturnNumValue As Object = ""
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, " & FieldName & " from " & TableName & " where ID=" & ID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                ' A null value reads as "".
                TmpReturnNumValue = "" & objDR(FieldName)
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpReturnNumValue
    End Function
    Function GetCompanyName(ByVal CustomerID)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpCustomerName As Object = "Unknown"
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, CompanyName from CustomersMain where ID='" & Replace("" & CustomerID, "'", "''") & "'"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpCustomerName = objDR.Item("CompanyName")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpCustomerName
    End Function
    Function GetSupplierID(ByVal SupplierName)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpSupplierID As Object = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            ' AppID holds several IDs run together, so LIKE with wildcards on both sides matches
            ' any supplier whose list contains this app's ID.
            strSQL = "Select ID from SuppliersMain where CompanyName='" & Replace("" & SupplierName, "'", "''") & "' and AppID LIKE '%" & strPublicAppID & "%'"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpSupplierID = objDR.Item("ID")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
        End Try
        ' Errors are not logged here. Any failure returns 0, the same as no match.
        Return TmpSupplierID
    End Function
    Function GetSupplierName(ByVal SupplierID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpSupplierName As Object = ""
        ' SupplierID 0 returns "" without a query.
        If SupplierID <> 0 Then
            Try
                Dim objcon As SqlServerCe.SqlCeConnection
                Dim objDR As SqlServerCe.SqlCeDataReader
                Dim objCMD As SqlServerCe.SqlCeCommand
                Dim strSQL As String
                strSQL = "Select CompanyName from SuppliersMain where ID=" & SupplierID
                objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
                objcon.Open()
                objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
                objDR = objCMD.ExecuteReader
                If objDR.Read Then
                    TmpSupplierName = objDR.Item("CompanyName")
                End If
                objDR.Close()
                objcon.Close()
            Catch ex As Exception
                LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
        Return TmpSupplierName
    End Function
    Function CopyFile(ByVal FileToCopy As String, ByVal NewCopy As String)
        ' An existing copy is never overwritten, and the function always returns "". Errors from
        ' File.Copy, such as a missing source, reach the caller.
        If System.IO.File.Exists(NewCopy) = False Then
            System.IO.File.Copy(FileToCopy, NewCopy)
        End If
        Return ""
    End Function
    Function PauseTime(ByVal Seconds As Long)
        'Pauses for the requested length of time
        Dim intWaitTime As Integer
        ' Seconds above 2,147,483 overflow the Integer millisecond count. A negative value makes
        ' Thread.Sleep throw, so only 0 and up are usable.
        intWaitTime = Seconds * 1000
        System.Threading.Thread.Sleep(intWaitTime)
        Return 0
    End Function
    Function GetTax1(ByVal Price As Double)
        Dim TmpTax As Object
        TmpTax = Price * dblPublicTax1Rate
        ' Math.Round with no MidpointRounding argument rounds halves to even, so 0.125 at two
        ' places becomes 0.12, not 0.13. A price of 19.99 at a rate of 0.07 gives 1.3993, returned
        ' as 1.4 at two places.
        TmpTax = Math.Round(TmpTax, intPublicRoundingDecimalPlaces)
        Return TmpTax
    End Function
    Function GetTax2(ByVal Price As Double)
        Dim TmpTax As Object
        Dim TmpPrice As Double
        ' When the second tax applies on the first, tax 2 is charged on the price plus tax 1, and
        ' that sum is rounded first. For a price of 100 with rates 0.05 and 0.0975: 105 × 0.0975 =
        ' 10.2375, returned as 10.24. Otherwise it is 100 × 0.0975 = 9.75.
        If booPublicSecondTaxApplyOnFirst = True Then
            TmpPrice = Price + (Price * dblPublicTax1Rate)
            TmpPrice = Math.Round(TmpPrice, intPublicRoundingDecimalPlaces)
            TmpTax = TmpPrice * dblPublicTax2Rate
        Else
            TmpTax = Price * dblPublicTax2Rate
        End If
        TmpTax = Math.Round(TmpTax, intPublicRoundingDecimalPlaces)
        Return TmpTax
    End Function
    Sub PublicDropTable(ByVal TableName As String)
        Try
            strSQL = "DROP TABLE " & TableName
            Dim objcon As New SqlServerCe.SqlCeConnection
            Dim objCMD As New SqlServerCe.SqlCeCommand
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objCMD.ExecuteNonQuery()
            objcon.Close()
        Catch ex As Exception
            ' Any failure of the DROP falls back to deleting every row. TruncateTable ignores its
            ' own errors, so the table may end up dropped, emptied or unchanged with nothing
            ' reported.
            TruncateTable(TableName)
        End Try
    End Sub
    Sub TruncateTable(ByVal TableName As String)
        Try
            ' Deletes every row. Errors are ignored.
            strSQL = "DELETE from " & TableName
            Dim objcon As New SqlServerCe.SqlCeConnection
            Dim objCMD As New SqlServerCe.SqlCeCommand
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objCMD.ExecuteNonQuery()
            objcon.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' A call with an Integer argument binds to the typed GetEmployeeName above. This overload
    ''' takes other argument types and reads FullName rather than joining first and last names. For
    ''' 0 or no match it returns "" rather than "Unknown".
    ''' </summary>
    Function GetEmployeeName(ByVal EmployeeID)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpEmployeeName As Object = ""
        ' EmployeeID 0 returns "" without a query.
        If EmployeeID <> 0 Then
            Try
                Dim objcon As SqlServerCe.SqlCeConnection
                Dim objDR As SqlServerCe.SqlCeDataReader
                Dim objCMD As SqlServerCe.SqlCeCommand
                Dim strSQL As String
                strSQL = "Select FullName from EmployeesMain where ID=" & EmployeeID
                objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
                objcon.Open()
                objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
                objDR = objCMD.ExecuteReader
                If objDR.Read Then
                    TmpEmployeeName = objDR.Item("FullName")
                End If
                objDR.Close()
                objcon.Close()
            Catch ex As Exception
                LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
        Return TmpEmployeeName
    End Function
    Function GetEmployeeID(ByVal EmployeeName)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpEmployeeID As Object = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            ' Matches FullName exactly. With duplicates, the first row the reader returns wins;
            ' with none, 0.
            strSQL = "Select ID from EmployeesMain where FullName='" & Replace("" & EmployeeName, "'", "''") & "'"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpEmployeeID = objDR.Item("ID")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpEmployeeID
    End Function
    Function GetServiceID(ByVal ServiceName As String) As Integer
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpServiceID As Integer = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            ' Matches ItemName exactly. With duplicates, the first row the reader returns wins;
            ' with none, 0.
            strSQL = "Select ID, ItemName from ItemsMainSalon where ItemName='" & Replace("" & ServiceName, "'", "''") & "'"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpServiceID = objDR.Item("ID")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpServiceID
    End Function
    Function GetTanPkgID(ByVal PackageName As String) As Integer
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpPackageID As Integer = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            ' Matches PackageName exactly in this app's package table. With duplicates, the first
            ' row the reader returns wins.
            strSQL = "Select ID, PackageName from TanningPackages" & strPublicAppInitials & " where PackageName='" & Replace("" & PackageName, "'", "''") & "'"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpPackageID = objDR.Item("ID")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpPackageID
    End Function
    Function GetServiceName(ByVal ID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpServiceName As Object = ""
        ' ID 0 returns "" without a query.
        If ID = 0 Then
            Return TmpServiceName
        End If
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ItemName from ItemsMainSalon where ID=" & ID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpServiceName = objDR.Item("ItemName")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpServiceName
    End Function
    Function GetBooleanSetting(ByVal Table As String, ByVal FieldName As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpReturnBooleanValue As Object = False
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            ' Settings tables are read as single-row: only the first row returned is used. A null
            ' field returns False. So does a missing table or column, after the error is logged.
            strSQL = "Select " & FieldName & " from " & Table
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                If IsDBNull(objDR(FieldName)) Then
                    Return TmpReturnBooleanValue
                Else
                    TmpReturnBooleanValue = objDR.Item(FieldName)
                End If
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpReturnBooleanValue
    End Function
    Function GetNumberSetting(ByVal Table As String, ByVal FieldName As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpReturnNumValue As Object = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select " & FieldName & " from " & Table
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                ' Val gives 0 for null and non-numeric text. It reads only a leading number with
                ' "." as the decimal point, so "12.5%" gives 12.5.
                TmpReturnNumValue = Val("" & objDR(FieldName))
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpReturnNumValue
    End Function
    Sub WriteSettings2(ByVal FieldName As String, ByVal Value As String)
        Try
            Dim cmd As SqlServerCe.SqlCeCommand
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim strSQL As String
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            ' No WHERE clause, so every row of Settings2 is updated. The readers only use the
            ' first row returned.
            strSQL = "Update Settings2" & strPublicAppInitials & " SET " & FieldName & " = '" & Replace("" & Value, "'", "''") & "'"
            cmd = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objcon.Open()
            cmd.ExecuteNonQuery()
            objcon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError("modUtils:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Function GetSettings2(ByVal FieldName As String)
        Dim TmpSetting As Object = ""
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, " & FieldName & " from Settings2" & strPublicAppInitials
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpSetting = "" & objDR.Item(FieldName)
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError("modUtils:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpSetting
    End Function
    Function GetStringSetting(ByVal Table As String, ByVal FieldName As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpReturnStringValue As Object = ""
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select " & FieldName & " from " & Table
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpReturnStringValue = "" & objDR.Item(FieldName)
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpReturnStringValue
    End Function
    Sub IncrementOrderNumber(ByVal FieldName, ByVal NewOrderNumber)
        Dim strSQL As String
        ' No WHERE clause, so every row of the settings table gets the new value.
        strSQL = "Update Settings" & strPublicAppInitials & " SET "
        ' NewOrderNumber goes into the SQL without quotes, so it must be numeric.
        strSQL = strSQL & FieldName & " = " & NewOrderNumber
        RunSQL(strSQL, "modUtils:" & System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub
    Function GetEmployeeInitials(ByVal EmployeeID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpEmployeeInitials As Object = ""
        If EmployeeID = 0 Then Return TmpEmployeeInitials
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select FirstName, LastName from EmployeesMain where ID=" & EmployeeID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                ' Takes the first letter of each name: names starting with A and B give "AB". A
                ' null name field fails the String conversion; that error is logged and whatever
                ' was built so far is returned.
                TmpEmployeeInitials = Left(objDR.Item("FirstName"), 1)
                TmpEmployeeInitials = TmpEmployeeInitials + Left(objDR.Item("LastName"), 1)
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpEmployeeInitials
    End Function
    Function GetItemName(ByVal ItemType As String, ByVal ItemCode As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpItemName As Object = ""
        Dim TableName As String
        ' Table and column names come from ItemType. "Labor" reads LaborMain and LaborName. Any
        ' other type gets an "s", so "Part" reads PartsMain and PartName.
        If ItemType = "Labor" Then
            TableName = "Labor"
        Else
            TableName = ItemType & "s"
        End If
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select " & ItemType & "Name" & " from " & TableName & "Main" & " where ItemCode='" & Replace("" & ItemCode, "'", "''") & "'"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpItemName = objDR.Item(ItemType & "Name")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpItemName
    End Function
    Function GetTextSetting(ByVal FieldName)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpSettingItem As Object = ""
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select * from SettingsMain"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                ' FieldName must be a column of SettingsMain. An unknown name raises an error that
                ' is logged, and "" is returned.
                TmpSettingItem = "" & objDR.Item(FieldName)
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpSettingItem
    End Function
    Sub WriteTextSetting(ByVal Tablename As String, ByVal Fieldname As String, ByVal Value As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim StrSQLUpdate As String
        Try
            Dim CMD As New SqlServerCe.SqlCeCommand
            Dim objcon As New SqlServerCe.SqlCeConnection
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            ' No WHERE clause, so the value is written to every row of the table.
            StrSQLUpdate = "Update " & Tablename & " SET " & Fieldname & " = '" & Replace("" & Value, "'", "''") & "'"
            CMD = New SqlServerCe.SqlCeCommand(StrSQLUpdate, objcon)
            CMD.ExecuteNonQuery()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    Sub WriteNumberValue(ByVal Tablename As String, ByVal Fieldname As String, ByVal Value As Double)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim StrSQLUpdate As String
        ' No WHERE clause, so every row of the table is updated. The number goes in as quoted
        ' text.
        StrSQLUpdate = "Update " & Tablename & " SET " & Fieldname & " = '" & Value & "'"
        RunSQL(StrSQLUpdate, "modUtils:" & System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub
    Sub WriteBooleanValue(ByVal Tablename As String, ByVal Fieldname As String, ByVal Value As Boolean)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim StrSQLUpdate As String
        ' No WHERE clause. The Boolean goes in as the quoted text True or False.
        StrSQLUpdate = "Update " & Tablename & " SET " & Fieldname & " = '" & Value & "'"
        RunSQL(StrSQLUpdate, "modUtils:" & System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub
    Function GetFileContents(ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As String
        Dim strContents As String
        Dim objReader As IO.StreamReader
        Try

            objReader = New IO.StreamReader(FullPath)
            strContents = objReader.ReadToEnd()
            objReader.Close()
            Return strContents
        Catch Ex As Exception
            ' An empty file and a failed read both return "". Only ErrInfo tells them apart.
            ErrInfo = Ex.Message
        End Try
        Return ""
    End Function
    ''' <summary>
    ''' ErrInfo is ByVal here, so the message set in the Catch does not reach the caller. Only the
    ''' returned Boolean reports failure.
    ''' </summary>
    Function SaveTextToFile(ByVal strData As String, ByVal FullPath As String, Optional ByVal ErrInfo As String = "") As Boolean

        Dim bAns As Boolean = False
        Dim objReader As IO.StreamWriter
        Try
            ' Opens for overwrite: an existing file is replaced, not appended to.
            objReader = New IO.StreamWriter(FullPath)
            objReader.Write(strData)
            objReader.Close()
            bAns = True
        Catch Ex As Exception
            ErrInfo = Ex.Message
        End Try
        Return bAns
    End Function
    Function GetLocationPartQty(ByVal ItemCode, ByVal PartLocation)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpQty As Object = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select ID, Loc1QtyOnHand, Loc2QtyOnHand, Loc3QtyOnHand, Loc4QtyOnHand, Loc5QtyOnHand from ItemsMainSalon where ItemCode='" & Replace("" & ItemCode, "'", "''") & "' and ItemType='Parts'"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                ' Locations run from 1 to 5. Any other value, or an item whose ItemType is not
                ' 'Parts', returns 0.
                If PartLocation = 1 Then
                    TmpQty = Val("" & objDR.Item("Loc1QtyOnHand"))
                ElseIf PartLocation = 2 Then
                    TmpQty = Val("" & objDR.Item("Loc2QtyOnHand"))
                ElseIf PartLocation = 3 Then
                    TmpQty = Val("" & objDR.Item("Loc3QtyOnHand"))
                ElseIf PartLocation = 4 Then
                    TmpQty = Val("" & objDR.Item("Loc4QtyOnHand"))
                ElseIf PartLocation = 5 Then
                    TmpQty = Val("" & objDR.Item("Loc5QtyOnHand"))
                End If
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpQty
    End Function
    Function CheckEmailSettings()
        'This function validates whether or not there is enough information to send Emails
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpGoodEmail As Object = True
        Dim strUserEmail As String
        Dim strSMTPHost As String
        Dim strEmailPassword As String

        strUserEmail = GetStringSetting("SettingsMain", "EmailAddress")
        strSMTPHost = GetStringSetting("SettingsMain", "SMTPHOST")
        strEmailPassword = GetStringSetting("SettingsMain", "EmailPassword")

        ' Only the address and the host are required. The first one found blank is reported and
        ' the function returns False.
        If strUserEmail = "" Then
            TmpGoodEmail = False
            MsgBox("Invalid Company Email Address." _
                   & vbCrLf & "Click Tools/Settings to change.")
        ElseIf strSMTPHost = "" Then
            TmpGoodEmail = False
            MsgBox("Invalid Outgoing Mail Server." _
                   & vbCrLf & "Click Tools/Settings to change.")

        Else

        End If

        Return TmpGoodEmail

    End Function
    Sub ContactTechSupport()
        'This procedure contacts the Technical Support Website
        Dim strAns As String
        DisplayURL("http://support.ralratec.example")
    End Sub
    Sub CheckIfTrial()
        strAppType = GetSettings2("LD2")
        strAppType = Dcrypt(strAppType)
        ' The stored LD2 value is compared only after Dcrypt. A match on "trial" shows the
        ' unregistered-software dialog modally before returning.
        If strAppType = "trial" Then
            frmToolsUnregisteredSoftware.ShowDialog()
        End If
    End Sub
    Sub ShowManual()
        ' A relative file name, resolved against the current directory and opened by whatever
        ' program is registered for PDF files.
        RunExternalProgram("" & strPublicAppInitials & "Manual.pdf")
    End Sub
    Sub SendFeedbackRoutine(ByVal Demo As Boolean)
        Dim strAns, strTitle As String
        If Demo = True Then
            strTitle = "ZennoVo Tech Demonstration Software Feedback"
        Else
            strTitle = "ZennoVo Tech Software Feedback"
        End If
        strAns = MsgBox("Would you like to give Feedback on our Software?", MsgBoxStyle.YesNo, strTitle)
        ' The MsgBox result is held as text ("6" for Yes), which still compares equal to vbYes.
        If strAns = vbYes Then
            ' The business name passes through Ncrypt before going into the query string.
            DisplayURL("http://www.ralratec.example/SoftwareFeedback.asp?TransType=" & Ncrypt(GetStringSetting("SettingsMain", "BusinessName")))
        End If
    End Sub
    Sub DisplayURL(ByVal URL As String)
        Try
            ' Process.Start opens the address with its registered handler. Any failure shows a
            ' message instead of throwing.
            Process.Start(URL)
        Catch
            MsgBox("Cannot find website requested.", MsgBoxStyle.Information)
        End Try
    End Sub
    Sub RunExternalProgram(ByVal FileName As String)
        Try
            ' Any failure to start the file shows a message instead of throwing.
            Process.Start(FileName)
        Catch
            MsgBox("Cannot find file requested.", MsgBoxStyle.Information)
        End Try
    End Sub
    Sub ThisFeatureDisabledInExpressVersion()
        MsgBox("This feature is disabled in the Express version." _
               & vbCrLf & "Please go to www.ralratec.example to obtain an upgrade.", MsgBoxStyle.Information)
    End Sub
    Function CustomizedErrorHandling(ByVal strErrorMessage As String)
    End Function
    Function CreateAccessDatabase(ByVal DatabaseFullPath As String) As Boolean
    End Function
    Function CheckInternetConnection() As Boolean
    End Function
    ''' <summary>
    ''' Returns the AppID text to store on the record; nothing is written here.
    ''' </summary>
    Function WriteAppID(ByVal TableName As String, ByVal RecordID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim strTempAppID As Object
        strTempAppID = strPublicAppID
        ' AppIDAlreadyExists must run first, because it is what fills strExistingAppID. When the
        ' record has no AppID it leaves the value from an earlier call in place.
        If AppIDAlreadyExists(TableName, RecordID) = True Then
            If InStr(strExistingAppID, strPublicAppID) = 0 Then
                ' AppIDs are kept as one string with the IDs run together, and InStr looks for
                ' this app's ID as a substring. An existing value of "AB" with this app's ID "CD"
                ' gives "ABCD".
                strTempAppID = strExistingAppID & strPublicAppID
            Else

            End If
        Else

        End If
        Return strTempAppID
    End Function
    Function AppIDAlreadyExists(ByVal TableName As String, ByVal RecordID As Integer)
        Dim TmpAppID As Object = False
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select AppID from " & TableName & " where ID=" & RecordID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                If IsDBNull(objDR.Item("AppID")) = False Then
                    If Len(objDR.Item("AppID")) > 0 Then
                        TmpAppID = True
                        ' Set only when the record has a non-empty AppID.
                        strExistingAppID = "" & objDR.Item("AppID")
                    End If
                End If
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpAppID
    End Function
    Function AppIDLength(ByVal TableName As String, ByVal RecordID As Integer)
        Dim TmpAppID As Object = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select AppID from " & TableName & " where ID=" & RecordID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                ' A null AppID counts as length 0.
                TmpAppID = Len("" & objDR.Item("AppID"))
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpAppID
    End Function
    Sub RemoveAppID(ByVal TableName As String, ByVal RecordID As Integer)
        'This procedure removes this AppID from the main tables
        Dim strSQL As String
        Dim objcon As New SqlServerCe.SqlCeConnection
        Dim objCMD As New SqlServerCe.SqlCeCommand
        Try
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            ' Replace removes every occurrence of this app's ID from the stored text and leaves
            ' the other IDs joined as they were. For "ABCD" and an app ID of "AB" the stored value
            ' becomes "CD".
            strSQL = "Update " & TableName & " SET AppID='" & Replace(GetAppIDForRemove(TableName, RecordID), strPublicAppID, "") & "' "
            strSQL = strSQL & "where ID=" & RecordID
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objCMD.ExecuteNonQuery()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Function GetAppIDForRemove(ByVal TableName As String, ByVal RecordID As Integer)
        Dim TmpAppID As Object = ""
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select AppID from " & TableName & " where ID=" & RecordID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpAppID = objDR.Item("AppID")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpAppID
    End Function
    ''' <summary>
    ''' Same placeholder pattern as GetMainIDNoAppID, but the new row also gets this app's ID in
    ''' AppID.
    ''' </summary>
    Function GetMainID(ByVal TableName As String, ByVal FieldName As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpMainID As Object = 0

        Try
            Dim cmd As SqlServerCe.SqlCeCommand
            Dim objcon As SqlServerCe.SqlCeConnection
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            Dim strSQL As String
            strSQL = "Insert into " & TableName & " ("
            strSQL = strSQL & FieldName & ","
            strSQL = strSQL & "AppID"
            strSQL = strSQL & ") Values ( "
            strSQL = strSQL & "'" & "*" & strPublicLoginID & "',"
            strSQL = strSQL & "'" & strPublicAppID & "')"
            cmd = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objcon.Open()
            cmd.ExecuteNonQuery()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        PauseTime(0)

        ' The lookup runs even when the insert above failed. It then returns 0 or an older row
        ' still holding the tag.
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "select ID from " & TableName & " where " & FieldName & "=" & "'" & "*" & strPublicLoginID & "'"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpMainID = objDR.Item("ID")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Return TmpMainID

    End Function
    Function IncrementLogins()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpNumInc As Object = 0
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "Select * from LiveLogins"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                ' Computes the next count from the first row of LiveLogins only. Nothing is
                ' written back, and an empty table returns 0.
                TmpNumInc = objDR.Item("UsersLoggedIn") + 1
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpNumInc
    End Function
    Function FormatForOrderReport(ByVal TextToFormat) As Object
        Dim TmpFormat As Object = TextToFormat
        ' A blank or whitespace-only value becomes "." and other text is returned unchanged.
        If Trim(TextToFormat) = "" Then
            TmpFormat = "."
        End If
        Return TmpFormat
    End Function
    Sub PublicTruncateTable(ByVal TableName As String)
        Try
            Dim listcmd As New SqlServerCe.SqlCeCommand
            Dim objcon As New SqlServerCe.SqlCeConnection
            Dim strTruncate As String
            strTruncate = "TRUNCATE TABLE " & TableName
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            listcmd = New SqlServerCe.SqlCeCommand(strTruncate, objcon)
            objcon.Open()
            listcmd = New SqlServerCe.SqlCeCommand(strTruncate, objcon)
            listcmd.ExecuteNonQuery()
        Catch ex As Exception
            ' Unlike TruncateTable, errors here are shown to the user rather than ignored.
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Function GetDayName(ByVal OnlineDate As Date)
        Dim TmpDayName As Object = ""
        ' Weekday with Sunday as the first day returns 1 for Sunday through 7 for Saturday.
        If Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbSunday Then
            TmpDayName = "Sunday"
        ElseIf Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbMonday Then
            TmpDayName = "Monday"
        ElseIf Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbTuesday Then
            TmpDayName = "Tuesday"
        ElseIf Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbWednesday Then
            TmpDayName = "Wednesday"
        ElseIf Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbThursday Then
            TmpDayName = "Thursday"
        ElseIf Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbFriday Then
            TmpDayName = "Friday"
        ElseIf Weekday(OnlineDate, FirstDayOfWeek.Sunday) = vbSaturday Then
            TmpDayName = "Saturday"
        End If
        Return TmpDayName
    End Function
    Function FormatTime(ByVal TimeToFormat As String)
        Dim tmpTime As String
        Dim tmpPeriod As String
        ' Drops the seconds from an h:mm:ss AM/PM string. "10:30:45 AM" (11 characters) becomes
        ' "10:30 AM". "9:05:12 PM" (10 characters) becomes "9:05 PM". Any other length comes back
        ' unchanged.
        If Len(TimeToFormat) = 11 Or Len(TimeToFormat) = 10 Then
            tmpTime = ""
            If Len(TimeToFormat) = 11 Then
                tmpTime = Left(TimeToFormat, 5)
            ElseIf Len(TimeToFormat) = 10 Then
                tmpTime = Left(TimeToFormat, 4)
            End If
            ' The last three characters are the space and the two-letter period.
            tmpPeriod = Right(TimeToFormat, 3)
            Return tmpTime & tmpPeriod
        Else
            Return TimeToFormat
        End If
    End Function
    ''' <summary>
    ''' Removes spaces and the punctuation listed below. Letters, digits, hyphen, underscore and the
    ''' double quote are kept, so "A-1 Hair &amp; Nails, Inc." becomes "A-1HairNailsInc".
    ''' </summary>
    Function RemoveNonAlpha(ByVal strString As String)
        Dim TmpNonAlpha As Object = strString
        TmpNonAlpha = Replace(TmpNonAlpha, " ", "")
        TmpNonAlpha = Replace(TmpNonAlpha, ",", "")
        TmpNonAlpha = Replace(TmpNonAlpha, ".", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "<", "")
        TmpNonAlpha = Replace(TmpNonAlpha, ">", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "?", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "/", "")
        TmpNonAlpha = Replace(TmpNonAlpha, ";", "")
        TmpNonAlpha = Replace(TmpNonAlpha, ":", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "'", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "{", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "[", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "]", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "}", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "|", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "\", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "=", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "+", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "`", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "~", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "!", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "@", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "#", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "$", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "%", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "^", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "&", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "*", "")
        TmpNonAlpha = Replace(TmpNonAlpha, "(", "")
        TmpNonAlpha = Replace(TmpNonAlpha, ")", "")
        Return TmpNonAlpha
    End Function
    Function DayName(ByVal DateToTranslate As Date)
        Dim TmpDayName As Object = ""
        ' Same mapping as GetDayName, for public callers.
        If Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbSunday Then
            TmpDayName = "Sunday"
        ElseIf Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbMonday Then
            TmpDayName = "Monday"
        ElseIf Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbTuesday Then
            TmpDayName = "Tuesday"
        ElseIf Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbWednesday Then
            TmpDayName = "Wednesday"
        ElseIf Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbThursday Then
            TmpDayName = "Thursday"
        ElseIf Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbFriday Then
            TmpDayName = "Friday"
        ElseIf Weekday(DateToTranslate, FirstDayOfWeek.Sunday) = vbSaturday Then
            TmpDayName = "Saturday"
        End If
        Return TmpDayName
    End Function
    Function CreateUniqueID()
        ' The counter is shared program-wide and only grows.
        intPublicUniqueIDCounter = intPublicUniqueIDCounter + 1
        Dim intRandom As Integer
        ' Date.Now is turned into text in the current culture's format. Only slashes, colons and
        ' spaces are stripped below, so any other separator that culture uses stays in the ID.
        Dim strUniqueID As Object = strPublicLoginID & Date.Now
        strUniqueID = Replace(strUniqueID, "/", "")
        strUniqueID = Replace(strUniqueID, ":", "")
        strUniqueID = Replace(strUniqueID, " ", "")
        ' Randomize with no argument reseeds from the system timer on every call.
        Randomize()
        ' Rnd returns a value from 0 up to but not including 1, so this draw is a whole number
        ' from 1 to 100.
        intRandom = Int((100 * Rnd()) + 1)
        ' + binds tighter than &, so the random draw and the counter are added as numbers before
        ' the sum is appended. A draw of 42 with a counter of 3 ends the ID in "45", not "423".
        strUniqueID = strUniqueID & intRandom + intPublicUniqueIDCounter
        Return strUniqueID
    End Function
    ''' <summary>
    ''' Shows the message, then appends a line of the form "time - ver. - message" to the log file.
    ''' </summary>
    Sub LogError(ByVal ErrorMessage As String)
        ' The message box comes first and blocks until dismissed. The file is written only after
        ' that.
        MsgBox(ErrorMessage)
        Dim path As String = strPublicLogFileLocation & "\"
        Dim strLogFileName As String = strPublicAppName & " LogFile.log"
        Dim DirInfo As New System.IO.DirectoryInfo(path)

        'get the file version
        Dim fvi As FileVersionInfo = FileVersionInfo.GetVersionInfo( _
                    System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' Only the major and build parts are used: major 2, minor 1, build 340 is logged as "ver.
        ' 2.340".
        Dim version As String = "ver. " & fvi.FileMajorPart & "." & fvi.FileBuildPart
        fvi = Nothing

        'check to see if the file exists already
        If System.IO.File.Exists(strLogFileName) Then
            'The file exists
            Try
                Dim info As System.IO.FileStream
                Dim sw As System.IO.StreamWriter
                'open the log for appending
                info = New System.IO.FileStream(strLogFileName, _
                            IO.FileMode.Append, IO.FileAccess.Write)

                'create a write object and assign it to the FileStream object
                sw = New System.IO.StreamWriter(info)
                'write the data
                sw.WriteLine(System.DateTime.Now & " - " & version & " - " & ErrorMessage)
                'close the file(s)
                sw.Close()
                info.Close()

            Catch dnfe As System.IO.DirectoryNotFoundException
            Catch fnfe As System.IO.FileNotFoundException
            Catch ex As Exception
            End Try
        Else
            'The file does not exist yet
            Try
                'create the log directory
                DirInfo = System.IO.Directory.CreateDirectory(DirInfo.FullName)

                Dim info As System.IO.FileStream
                Dim sw As System.IO.StreamWriter
                'create the log file
                info = System.IO.File.Create(strLogFileName)
                sw = New System.IO.StreamWriter(info)
                'write the data
                sw.WriteLine(System.DateTime.Now & " - " & version & " - " & ErrorMessage)
                'close the files
                sw.Close()
                info.Close()
            Catch fnfe As System.IO.FileNotFoundException
            Catch dnfe As System.IO.DirectoryNotFoundException
            Catch ex As Exception
            End Try
        End If

    End Sub
    Sub LogInfo(ByVal message As String)
        Try

        Catch ex As Exception
        End Try

    End Sub
    Sub CreateAndMoveDB()
        'CalvaTor.mdb used to be stored in c:\program files 
        Try
            ' Any failure in this procedure, including a missing source file, is ignored.
            System.IO.Directory.CreateDirectory("c:\CalvaTor")
            System.IO.Directory.CreateDirectory("c:\CalvaTor\db")
            Dim objFileSysO
            objFileSysO = CreateObject("Scripting.FileSystemObject")
            objFileSysO.CopyFile("c:\Program Files\ralraTec.com\Smart Auto Shop\db\CalvaTor.mdb", "c:\CalvaTor\db")
        Catch ex As Exception

        End Try

    End Sub
    Sub UpdateEmployeeSortOrder()
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strDatabase As String
            Dim strSQL, strUpdate As String
            Dim intCounter As Integer
            ' Renumbers from 1 in LastName order, covering only employees flagged for this app's
            ' notebook whose AppID contains this app's ID. Employees left out keep their old
            ' NotebookSortOrder. Three matching employees get 1, 2 and 3.
            strSQL = "select ID, LastName from EmployeesMain where IncludeInApptNotebook" & strPublicAppInitials & "=1 and AppID LIKE '%" & strPublicAppID & "%' order by LastName"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            intCounter = 1
            While objDR.Read
                strUpdate = "Update EmployeesMain SET "
                strUpdate = strUpdate & "NotebookSortOrder" & strPublicAppInitials & " =" & intCounter & " "
                strUpdate = strUpdate & "where ID=" & objDR.Item("ID") & ""
                ' Each update runs through RunSQL while this reader is still open.
                RunSQL(strUpdate, "modUtils:" & System.Reflection.MethodBase.GetCurrentMethod.Name)
                intCounter = intCounter + 1
            End While
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError("modUtils:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Sub UpdateResourceSortOrder()
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strDatabase As String
            Dim strSQL, strUpdate As String
            Dim intCounter As Integer
            ' No AppID filter: every resource in the table is renumbered.
            strSQL = "select ID, ResourceName from ResourcesMain" & strPublicAppInitials & " order by ResourceName"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            intCounter = 1
            While objDR.Read
                strUpdate = "Update ResourcesMain" & strPublicAppInitials & " SET "
                strUpdate = strUpdate & "NotebookSortOrder" & strPublicAppInitials & " =" & intCounter & " "
                strUpdate = strUpdate & "where ID=" & objDR.Item("ID") & ""
                RunSQL(strUpdate, "modUtils:" & System.Reflection.MethodBase.GetCurrentMethod.Name)
                intCounter = intCounter + 1
            End While
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError("modUtils:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Sub UpdateBedSortOrder()
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strDatabase As String
            Dim strSQL, strUpdate As String
            Dim intCounter As Integer
            strSQL = "select ID, BedName from TanningBeds" & strPublicAppInitials & " order by BedName"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            intCounter = 1
            While objDR.Read
                strUpdate = "Update TanningBeds" & strPublicAppInitials & " SET "
                ' The sort column on TanningBeds carries no app suffix, unlike the employee and
                ' resource tables.
                strUpdate = strUpdate & "NotebookSortOrder =" & intCounter & " "
                strUpdate = strUpdate & "where ID=" & objDR.Item("ID") & ""
                RunSQL(strUpdate, "modUtils:" & System.Reflection.MethodBase.GetCurrentMethod.Name)
                intCounter = intCounter + 1
            End While
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError("modUtils:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Sub InsertSalesTicketItem(ByVal SalesTicketsMainID As Integer, ByVal ItemCode As String, ByVal ItemName As String, ByVal ItemType As String, ByVal SinglePrice As Double, ByVal TotalPrice As Double, ByVal Tax1 As Double, ByVal Tax2 As Double, ByVal Qty As Integer, ByVal Cost As Double, ByVal Comments As String)
        'This sub inserts the item into the sales ticket item single line for the Salon
        Dim TmpMainID As Integer = GetTicketItemMainID("SalesTicketsItemsSalon", "ItemName")
        strSQL = "Update SalesTicketsItemsSalon SET "
        strSQL = strSQL & "SalesTicketsMainID=" & SalesTicketsMainID & ", "
        strSQL = strSQL & "ItemCode='" & Replace("" & ItemCode, "'", "''") & "', "
        ' Writing ItemName replaces the "*" plus login ID tag that GetTicketItemMainID used to
        ' find the row. The next placeholder lookup therefore cannot return this row again.
        strSQL = strSQL & "ItemName='" & Replace("" & ItemName, "'", "''") & "', "
        strSQL = strSQL & "ItemType='" & Replace("" & ItemType, "'", "''") & "', "
        strSQL = strSQL & "SinglePrice=" & SinglePrice & ", "
        strSQL = strSQL & "TotalPrice=" & TotalPrice & ", "
        strSQL = strSQL & "Comments='" & Replace("" & Comments, "'", "''") & "', "
        strSQL = strSQL & "Qty=" & Qty & ", "
        strSQL = strSQL & "Cost=" & Cost & ", "
        strSQL = strSQL & "Tax1=" & Tax1 & ", "
        strSQL = strSQL & "Tax2=" & Tax2 & " "
        strSQL = strSQL & "where ID=" & TmpMainID & ""
        RunSQL(strSQL, "modUtils:" & System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub
    ''' <summary>
    ''' Same placeholder pattern as GetMainIDNoAppID. It writes the module-level strSQL.
    ''' </summary>
    Private Function GetTicketItemMainID(ByVal TableName As String, ByVal FieldName As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim TmpMainID As Object = 0
        strSQL = "Insert into " & TableName & " ("
        strSQL = strSQL & FieldName & ""
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "'" & "*" & strPublicLoginID & "')"
        RunSQL(strSQL, "modUtils:" & System.Reflection.MethodBase.GetCurrentMethod.Name)
        PauseTime(0)
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            strSQL = "select ID from " & TableName & " where " & FieldName & "=" & "'" & "*" & strPublicLoginID & "'"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpMainID = objDR.Item("ID")
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpMainID
    End Function
    Sub CreateNewFolder(ByVal Path)
        If IO.Directory.Exists(Path) = False Then
            ' CreateDirectory also creates any missing parent folders.
            IO.Directory.CreateDirectory(Path)
        End If
    End Sub
    Sub WriteTextValue(ByVal TableName As String, ByVal FieldName As String, ByVal Value As String, ByVal ID As Integer)
        ' Unlike the Write procedures above, only the row with this ID is updated. This uses the
        ' module-level strSQL.
        strSQL = "Update " & TableName & " SET " & FieldName & " = '" & Replace("" & Value, "'", "''") & "' where ID=" & ID
        RunSQL(strSQL, "modUtils:" & System.Reflection.MethodBase.GetCurrentMethod.Name)
    End Sub
    Sub LicenceComplianceCheckEmployeeCount()
        Dim intMaxAllowedEmployees As Integer
        Dim strMsg As String()
        Dim intCurrentEmployeesInSystem As Integer

        ' Trial copies skip the check entirely.
        If strPublicAppType = "trial" Then
            Exit Sub
        ElseIf strPublicAppType = "Lite" Then
            intMaxAllowedEmployees = 3
        ElseIf strPublicAppType = "Uno" Then
            intMaxAllowedEmployees = 1
        ElseIf strPublicAppType = "Express" Then
            intMaxAllowedEmployees = 3
        ElseIf strPublicAppType = "Pro" Then
            intMaxAllowedEmployees = 100
        End If

        ' Counts only employees whose AppID contains this app's ID.
        intCurrentEmployeesInSystem = DBGetSet.GetRecordCount("select ID from EmployeesMain where AppID LIKE '%" & strPublicAppID & "%'")

        ' An app type not listed above leaves the limit at 0, so any employee at all triggers the
        ' message.
        If intCurrentEmployeesInSystem > intMaxAllowedEmployees Then
            ' The Integer counts are converted to text as they go into the String array. Join with
            ' "" then builds one message, for example "You have entered 5 Employees."
            strMsg = New String() {"You have entered ", intCurrentEmployeesInSystem, " Employees.", vbCrLf, "Your license allows you up to " _
                                   , intMaxAllowedEmployees, " Employee(s).", vbCrLf, "Please contact ralraTec.example to upgrade your license."}
            MsgBox(Join(strMsg, ""))
            ' 30000 ms re-checks every 30 seconds while over the limit; 600000 ms is 10 minutes
            ' otherwise. This check changes only the interval and leaves the timer's Enabled state
            ' alone.
            frmMain.timLicenseCompliance.Interval = 30000
        Else
            frmMain.timLicenseCompliance.Interval = 600000
        End If
    End Sub
    Sub LicenceComplianceCheckProductServiceCount()
        Dim intMaxAllowedProducts As Integer
        Dim strMsg As String()
        Dim intCurrentProductServicesInSystem As Integer

        If strPublicAppType = "trial" Then
            Exit Sub
        ElseIf strPublicAppType = "Lite" Then
            intMaxAllowedProducts = 50
        ElseIf strPublicAppType = "Uno" Then
            intMaxAllowedProducts = 150
        ElseIf strPublicAppType = "Express" Then
            intMaxAllowedProducts = 250
        ElseIf strPublicAppType = "Pro" Then
            intMaxAllowedProducts = 10000
        End If

        intCurrentProductServicesInSystem = 0

        'Tally the number of products
        intCurrentProductServicesInSystem = DBGetSet.GetRecordCount("select ID from ItemsMainSalon where ItemType='Products' and AppID LIKE '%" & strPublicAppID & "%'")
        'Add the number of services.
        intCurrentProductServicesInSystem = intCurrentProductServicesInSystem + DBGetSet.GetRecordCount("select ID from ItemsMainSalon where ItemType='Services' and AppID LIKE '%" & strPublicAppID & "%'")

        ' Products and services count together against one limit. On Lite, 30 products and 25
        ' services make 55, over the limit of 50.
        If intCurrentProductServicesInSystem > intMaxAllowedProducts Then
            strMsg = New String() {"You have entered ", intCurrentProductServicesInSystem, " Products/Services.", vbCrLf, "Your license allows you up to " _
                                   , intMaxAllowedProducts, " Products/Services.", vbCrLf, "Please contact ralraTec.example to upgrade your license."}
            MsgBox(Join(strMsg, ""))
            ' Unlike the employee check, this one also switches the shared timer on while over the
            ' limit and off when within it.
            frmMain.timLicenseCompliance.Enabled = True
            frmMain.timLicenseCompliance.Interval = 30000
        Else
            frmMain.timLicenseCompliance.Enabled = False
            frmMain.timLicenseCompliance.Interval = 600000
        End If
    End Sub
    Function GetDollarAmountOfLoyaltyPoints(ByVal NumberOfPoints As Integer) As Double
        Dim intDivisor As Integer = 0
        'Get the redemption point for the salon
        intDivisor = GetNumberSetting("Settings" & strPublicAppInitials, "RedemptionPoint")
        ' / divides as floating point and the cents are kept. With a RedemptionPoint of 100, 250
        ' points gives 2.5.
        Return FormatNumber2(NumberOfPoints / intDivisor)
    End Function
    Function GetNumberOfLoyaltyPointsForThisCustomer(ByVal CustomerID As Integer) As Integer
        Dim TmpNumberOfPoints As Integer = 0

        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            ' Only awarded rows whose ExpireDate is still later than today are counted. The
            ' comparison is strict, so a row expiring on today's date is left out. The date
            ' literal comes from TranslateDates.MakeUSDate.
            strSQL = "select SUM(PointsAwarded) as Points from LoyaltyPointsMain" & strPublicAppInitials & " where CustomerID=" & CustomerID & " and '" _
                    & TranslateDates.MakeUSDate(Date.Now.ToShortDateString) & "' < ExpireDate"
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                ' SUM over no matching rows gives NULL. "" & turns that into an empty string and
                ' Val turns it into 0.
                TmpNumberOfPoints = Val("" & objDR.Item("Points"))
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' This query runs even if the first one failed, in which case it subtracts from 0.
        Try
            Dim objcon As SqlServerCe.SqlCeConnection
            Dim objDR As SqlServerCe.SqlCeDataReader
            Dim objCMD As SqlServerCe.SqlCeCommand
            Dim strSQL As String
            ' Redemptions are summed with no expiry filter, so once awarded points expire the
            ' total can fall below zero. 100 points awarded and since expired, with 60 redeemed,
            ' gives -60.
            strSQL = "select SUM(PointsRedeemed) as Points from LoyaltyPointsRedeemed" & strPublicAppInitials & " where CustomerID=" & CustomerID
            objcon = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objcon.Open()
            objCMD = New SqlServerCe.SqlCeCommand(strSQL, objcon)
            objDR = objCMD.ExecuteReader
            If objDR.Read Then
                TmpNumberOfPoints = TmpNumberOfPoints - Val("" & objDR.Item("Points"))
            End If
            objDR.Close()
            objcon.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Return TmpNumberOfPoints
    End Function
    Function GetMonthName(ByVal MonthNumber As Integer)
        Dim TmpMonthName As Object = ""
        ' 1 to 12 map to English month names. Any other number returns "".
        If MonthNumber = 1 Then
            TmpMonthName = "January"
        ElseIf MonthNumber = 2 Then
            TmpMonthName = "February"
        ElseIf MonthNumber = 3 Then
            TmpMonthName = "March"
        ElseIf MonthNumber = 4 Then
            TmpMonthName = "April"
        ElseIf MonthNumber = 5 Then
            TmpMonthName = "May"
        ElseIf MonthNumber = 6 Then
            TmpMonthName = "June"
        ElseIf MonthNumber = 7 Then
            TmpMonthName = "July"
        ElseIf MonthNumber = 8 Then
            TmpMonthName = "August"
        ElseIf MonthNumber = 9 Then
            TmpMonthName = "September"
        ElseIf MonthNumber = 10 Then
            TmpMonthName = "October"
        ElseIf MonthNumber = 11 Then
            TmpMonthName = "November"
        ElseIf MonthNumber = 12 Then
            TmpMonthName = "December"
        End If
        Return TmpMonthName
    End Function
    Function GetPaymoverOrderNumber(ByVal OrderNumberField As String) As Integer
        Dim intTmpOrderNumber As Integer = 0
        ' The current value is handed out and the stored value moved one past it: a stored 1005
        ' returns 1005 and leaves 1006. The read and the write are separate statements with no
        ' transaction around them.
        intTmpOrderNumber = GetNumberSetting("Settings" & strPublicAppInitials, "CurrentPaymoverOrderID")
        IncrementOrderNumber("CurrentPaymoverOrderID", intTmpOrderNumber + 1)

        Return intTmpOrderNumber
    End Function
End Module
