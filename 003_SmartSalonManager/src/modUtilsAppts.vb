Imports System.Data.SqlServerCe
''' <summary>
''' Writes the appointment rows of the salon, tanning and resource books
''' (&lt;initials&gt;AppointmentsMain, &lt;initials&gt;TanAppointmentsMain,
''' &lt;initials&gt;ResourceAppointmentsMain) and reads the small lookups their edit forms show.
''' </summary>
Module modUtilsAppts

    ''' <summary>
    ''' Adds one salon appointment. Phone fills both Phone and ContactPhone. The tables keep no
    ''' creation date and no employee ID: DateCreated and EmployeeID are taken for the callers'
    ''' sake only; the employee is stored by name (EmployeeName, the schedule's room).
    ''' </summary>
    Public Sub InsertApptRecord(ByVal Moved As Boolean, ByVal StartDate As Date, ByVal StartTime As Date, ByVal CustomerID As Integer, _
            ByVal CustomerName As String, ByVal EmployeeName As String, ByVal EmployeeID As Integer, ByVal Phone As String, _
            ByVal CellColor As Integer, ByVal Length As Integer, ByVal CustomerArrived As Integer, ByVal ApptType As String, _
            ByVal Deleted As Integer, ByVal SentReminderEmail As Integer, ByVal RefID As String, ByVal ServiceCategoryID As Integer, _
            ByVal DateCreated As Date, ByVal Service1ID As Integer, ByVal Service1Name As String, ByVal Service2ID As Integer, _
            ByVal Service2Name As String, ByVal Service3ID As Integer, ByVal Service3Name As String, ByVal Service4ID As Integer, _
            ByVal Service4Name As String, ByVal Service5ID As Integer, ByVal Service5Name As String, ByVal Ticketed As Integer, _
            ByVal NoShow As Integer, ByVal CheckedOut As Integer, ByVal CustomerInService As Integer, ByVal WaitingListID As Integer, _
            ByVal ServiceDescription As String, ByVal Notes As String, ByVal RecurringID As Integer)
        InsertRow(strPublicAppInitials & "AppointmentsMain", _
            "StartDate", StartDate.Date, "StartTime", StartTime, "CustomerID", CustomerID, "CustomerName", CustomerName, _
            "Phone", Phone, "ContactPhone", Phone, "EmployeeName", EmployeeName, "CellColor", CellColor, "Length", Length, _
            "CustomerArrived", CustomerArrived, "ApptType", ApptType, "Deleted", Deleted, "SentReminderEmail", SentReminderEmail, _
            "RefID", RefID, "ServiceCategoryID", ServiceCategoryID, _
            "Service1ID", Service1ID, "Service1Name", Service1Name, "Service2ID", Service2ID, "Service2Name", Service2Name, _
            "Service3ID", Service3ID, "Service3Name", Service3Name, "Service4ID", Service4ID, "Service4Name", Service4Name, _
            "Service5ID", Service5ID, "Service5Name", Service5Name, "Ticketed", Ticketed, "NoShow", NoShow, _
            "CheckedOut", CheckedOut, "CustomerInService", CustomerInService, "WaitingListID", WaitingListID, _
            "ServiceDescription", ServiceDescription, "Notes", Notes, "RecurringID", RecurringID, _
            "Scheduled", 1, "Uploaded", 0, "SalesTicketsMainID", 0)
    End Sub

    ''' <summary>
    ''' Saves an edited salon appointment: client, phone, colour, length and services.
    ''' </summary>
    Public Sub ModifyApptRecord(ByVal ApptID As Integer, ByVal CustomerID As Integer, ByVal CustomerName As String, ByVal Phone As String, _
            ByVal CellColor As Integer, ByVal Length As Integer, ByVal ServiceCategoryID As Integer, _
            ByVal Service1ID As Integer, ByVal Service1Name As String, ByVal Service2ID As Integer, ByVal Service2Name As String, _
            ByVal Service3ID As Integer, ByVal Service3Name As String, ByVal Service4ID As Integer, ByVal Service4Name As String, _
            ByVal Service5ID As Integer, ByVal Service5Name As String, ByVal ServiceDescription As String)
        Dim strSQL As String = "Update " & strPublicAppInitials & "AppointmentsMain SET CustomerID=@CustomerID, CustomerName=@CustomerName, " & _
            "Phone=@Phone, ContactPhone=@Phone, CellColor=@CellColor, Length=@Length, ServiceCategoryID=@ServiceCategoryID, " & _
            "Service1ID=@Service1ID, Service1Name=@Service1Name, Service2ID=@Service2ID, Service2Name=@Service2Name, " & _
            "Service3ID=@Service3ID, Service3Name=@Service3Name, Service4ID=@Service4ID, Service4Name=@Service4Name, " & _
            "Service5ID=@Service5ID, Service5Name=@Service5Name, ServiceDescription=@ServiceDescription, Uploaded=0 where ID=@ID"
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmd.Parameters.AddWithValue("@CustomerName", "" & CustomerName)
            cmd.Parameters.AddWithValue("@Phone", "" & Phone)
            cmd.Parameters.AddWithValue("@CellColor", CellColor)
            cmd.Parameters.AddWithValue("@Length", Length)
            cmd.Parameters.AddWithValue("@ServiceCategoryID", ServiceCategoryID)
            cmd.Parameters.AddWithValue("@Service1ID", Service1ID)
            cmd.Parameters.AddWithValue("@Service1Name", "" & Service1Name)
            cmd.Parameters.AddWithValue("@Service2ID", Service2ID)
            cmd.Parameters.AddWithValue("@Service2Name", "" & Service2Name)
            cmd.Parameters.AddWithValue("@Service3ID", Service3ID)
            cmd.Parameters.AddWithValue("@Service3Name", "" & Service3Name)
            cmd.Parameters.AddWithValue("@Service4ID", Service4ID)
            cmd.Parameters.AddWithValue("@Service4Name", "" & Service4Name)
            cmd.Parameters.AddWithValue("@Service5ID", Service5ID)
            cmd.Parameters.AddWithValue("@Service5Name", "" & Service5Name)
            cmd.Parameters.AddWithValue("@ServiceDescription", "" & ServiceDescription)
            cmd.Parameters.AddWithValue("@ID", ApptID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError("modUtilsAppts: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Adds one tanning appointment; the bed is the schedule's room.
    ''' </summary>
    Public Sub InsertTanApptRecord(ByVal StartDate As Date, ByVal StartTime As Date, ByVal CustomerID As Integer, ByVal CustomerName As String, _
            ByVal BedName As String, ByVal EmployeeID As Integer, ByVal Phone As String, ByVal CellColor As Integer, ByVal Length As Integer, _
            ByVal CustomerArrived As Integer, ByVal ApptType As String, ByVal Deleted As Integer, ByVal SentReminderEmail As Integer, _
            ByVal RefID As String, ByVal ServiceCategoryID As Integer, ByVal DateCreated As Date, ByVal TanServiceID As Integer, _
            ByVal TanServiceName As String, ByVal Ticketed As Integer, ByVal NoShow As Integer, ByVal CheckedOut As Integer, _
            ByVal CustomerInService As Integer, ByVal WaitingListID As Integer, ByVal ServiceType As String)
        InsertRow(strPublicAppInitials & "TanAppointmentsMain", _
            "StartDate", StartDate.Date, "StartTime", StartTime, "CustomerID", CustomerID, "CustomerName", CustomerName, _
            "Phone", Phone, "ContactPhone", Phone, "BedName", BedName, "CellColor", CellColor, "Length", Length, _
            "CustomerArrived", CustomerArrived, "ApptType", ApptType, "Deleted", Deleted, "SentReminderEmail", SentReminderEmail, _
            "RefID", RefID, "ServiceCategoryID", ServiceCategoryID, "TanServiceID", TanServiceID, "TanServiceName", TanServiceName, _
            "Ticketed", Ticketed, "NoShow", NoShow, "CheckedOut", CheckedOut, "CustomerInService", CustomerInService, _
            "WaitingListID", WaitingListID, "ServiceType", ServiceType, "Subject", TanServiceName, _
            "Scheduled", 1, "Uploaded", 0, "SalesTicketsMainID", 0, "RecurringID", 0)
    End Sub

    ''' <summary>
    ''' Adds one resource appointment; the resource is the schedule's room, the employee who
    ''' serves it is stored by ID and name.
    ''' </summary>
    Public Sub InsertResourceApptRecord(ByVal Moved As Boolean, ByVal StartDate As Date, ByVal StartTime As Date, ByVal CustomerID As Integer, _
            ByVal CustomerName As String, ByVal ResourceName As String, ByVal ResourceID As Integer, ByVal Phone As String, _
            ByVal CellColor As Integer, ByVal Length As Integer, ByVal CustomerArrived As Integer, ByVal ApptType As String, _
            ByVal Deleted As Integer, ByVal SentReminderEmail As Integer, ByVal RefID As String, ByVal ServiceCategoryID As Integer, _
            ByVal DateCreated As Date, ByVal Service1ID As Integer, ByVal Service1Name As String, ByVal Service2ID As Integer, _
            ByVal Service2Name As String, ByVal Service3ID As Integer, ByVal Service3Name As String, ByVal Service4ID As Integer, _
            ByVal Service4Name As String, ByVal Service5ID As Integer, ByVal Service5Name As String, ByVal Ticketed As Integer, _
            ByVal NoShow As Integer, ByVal CheckedOut As Integer, ByVal CustomerInService As Integer, ByVal WaitingListID As Integer, _
            ByVal ServiceDescription As String, ByVal Notes As String, ByVal EmployeeID As Integer, ByVal EmployeeName As String)
        InsertRow(strPublicAppInitials & "ResourceAppointmentsMain", _
            "StartDate", StartDate.Date, "StartTime", StartTime, "CustomerID", CustomerID, "CustomerName", CustomerName, _
            "Phone", Phone, "ContactPhone", Phone, "ResourceName", ResourceName, "CellColor", CellColor, "Length", Length, _
            "CustomerArrived", CustomerArrived, "ApptType", ApptType, "Deleted", Deleted, "SentReminderEmail", SentReminderEmail, _
            "RefID", RefID, "ServiceCategoryID", ServiceCategoryID, _
            "Service1ID", Service1ID, "Service1Name", Service1Name, "Service2ID", Service2ID, "Service2Name", Service2Name, _
            "Service3ID", Service3ID, "Service3Name", Service3Name, "Service4ID", Service4ID, "Service4Name", Service4Name, _
            "Service5ID", Service5ID, "Service5Name", Service5Name, "Ticketed", Ticketed, "NoShow", NoShow, _
            "CheckedOut", CheckedOut, "CustomerInService", CustomerInService, "WaitingListID", WaitingListID, _
            "ServiceDescription", ServiceDescription, "Notes", Notes, "EmployeeID", EmployeeID, "EmployeeName", EmployeeName, _
            "Scheduled", 1, "Uploaded", 0, "SalesTicketsMainID", 0, "RecurringID", 0)
    End Sub

    ''' <summary>
    ''' Fills in the series row that GetMainIDNoAppID created for a recurring appointment.
    ''' </summary>
    Public Sub UpdateRecurringRecord(ByVal RecurringID As Integer, ByVal DateCreated As Date, ByVal CustomerID As Integer, ByVal TypeOfRecur As String)
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("Update " & strPublicAppInitials & "RecurringAppointments SET DateCreated=@DateCreated, " & _
                "CustomerID=@CustomerID, TypeOfRecur=@TypeOfRecur where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@DateCreated", DateCreated)
            cmd.Parameters.AddWithValue("@CustomerID", CustomerID)
            cmd.Parameters.AddWithValue("@TypeOfRecur", "" & TypeOfRecur)
            cmd.Parameters.AddWithValue("@ID", RecurringID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError("modUtilsAppts: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Flags an appointment row as deleted (the books hide rows with Deleted=1) and no longer in
    ''' service (the waiting lists' in-service grids list rows with CustomerInService=1).
    ''' </summary>
    Public Sub RemoveAppointment(ByVal ApptID As Integer, ByVal TableName As String)
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("Update " & TableName & " SET Deleted=1, CustomerInService=0 where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@ID", ApptID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError("modUtilsAppts: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try
    End Sub

    Public Function GetCustomerContactPhone(ByVal CustomerID As Integer) As String
        Return "" & ReadValue("select ContactPhone from CustomersMain where ID=@ID", "ContactPhone", CustomerID)
    End Function

    Public Function GetPackageName(ByVal PackageID As Integer) As String
        Return "" & ReadValue("select PackageName from TanningPackages" & strPublicAppInitials & " where ID=@ID", "PackageName", PackageID)
    End Function

    ''' <summary>
    ''' Fills the wildcards of an appointment message (see frmSettingsWildCards) with the
    ''' appointment's values.
    ''' </summary>
    Public Function GetConstants(ByVal Text As String, ByVal CustomerName As String, ByVal ApptDate As Date, ByVal ApptTime As String, _
            ByVal EmployeeName As String, ByVal Phone As String, ByVal EmailAddress As String, ByVal Service1 As String, _
            ByVal Service2 As String, ByVal Service3 As String, ByVal Service4 As String, ByVal Service5 As String) As String
        Dim strText As String = "" & Text
        Dim strServices As String = String.Join(", ", (From s In New String() {Service1, Service2, Service3, Service4, Service5} _
                                                       Where Trim("" & s) <> "" Select s).ToArray)
        strText = Replace(strText, "[CustomerName]", "" & CustomerName)
        strText = Replace(strText, "[ApptDate]", ApptDate.ToShortDateString)
        strText = Replace(strText, "[ApptTime]", "" & ApptTime)
        strText = Replace(strText, "[EmployeeName]", "" & EmployeeName)
        strText = Replace(strText, "[Phone]", "" & Phone)
        strText = Replace(strText, "[EmailAddress]", "" & EmailAddress)
        strText = Replace(strText, "[Services]", strServices)
        strText = Replace(strText, "[BusinessName]", "" & GetStringSetting("SettingsMain", "BusinessName"))
        strText = Replace(strText, "[BusinessPhone]", "" & GetStringSetting("SettingsMain", "Phone"))
        Return strText
    End Function

    Private Function ReadValue(ByVal SQL As String, ByVal ColumnName As String, ByVal ID As Integer) As Object
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(SQL, cn)
            cmd.Parameters.AddWithValue("@ID", ID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader()
            Dim value As Object = ""
            If dr.Read AndAlso Not IsDBNull(dr(ColumnName)) Then value = dr(ColumnName)
            dr.Close()
            cn.Close()
            Return value
        Catch ex As Exception
            LogError("modUtilsAppts: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Inserts one row from column name / value pairs, every value as a parameter.
    ''' </summary>
    Private Sub InsertRow(ByVal TableName As String, ByVal ParamArray ColumnsAndValues() As Object)
        Dim strColumns As New List(Of String)
        For i As Integer = 0 To ColumnsAndValues.Length - 1 Step 2
            strColumns.Add(CStr(ColumnsAndValues(i)))
        Next
        Dim strSQL As String = "Insert into " & TableName & " (" & String.Join(", ", strColumns) & ") Values (@" & _
                               String.Join(", @", strColumns) & ")"
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            For i As Integer = 0 To ColumnsAndValues.Length - 1 Step 2
                cmd.Parameters.AddWithValue("@" & CStr(ColumnsAndValues(i)), If(ColumnsAndValues(i + 1), CObj("")))
            Next
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError("modUtilsAppts: " & TableName & ": " & ex.Message & " ")
        End Try
    End Sub

End Module
