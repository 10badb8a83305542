Imports System.Data.SqlServerCe
''' <summary>
''' The shared routines of 003's modUtils and DBGetSet that this program calls, and its own reads of
''' the local settings.
''' </summary>
Module modUtils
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
    Function PauseTime(ByVal Seconds As Long)
        'Pauses for the requested length of time
        Dim intWaitTime As Integer
        Dim Temp As Object = 0
        ' Seconds above 2,147,483 overflow the Integer millisecond count. A negative value makes
        ' Thread.Sleep throw, so only 0 and up are usable.
        intWaitTime = Seconds * 1000
        System.Threading.Thread.Sleep(intWaitTime)
        Return Temp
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
    ''' <summary>
    ''' Counts rows by reading each one the statement returns. On any error the error is logged and
    ''' the count reached so far is returned, which is 0 if none were read.
    ''' </summary>
    Function GetRecordCount(ByVal SQLStatement As String)
        Dim result As Object = 0

        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader
            cn.Open()
            cmd = New SqlCeCommand(SQLStatement, cn)
            dr = cmd.ExecuteReader()
            While dr.Read()
                result += 1
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError("clsDBGetSet:" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        Return result
    End Function
    Private Function GetOffLineValue(ByVal TableName As String, ByVal FieldName As String) As Object
        'First row's value of a field of the local database, Nothing when there is no row.
        Dim TmpValue As Object = Nothing
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("Select " & FieldName & " from " & TableName, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader()
            If dr.Read() Then TmpValue = dr.Item(FieldName)
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return TmpValue
    End Function
    Function GetOffLineBooleanValue(ByVal TableName As String, ByVal FieldName As String) As Boolean
        Dim TmpValue As Object = GetOffLineValue(TableName, FieldName)
        If TmpValue Is Nothing OrElse IsDBNull(TmpValue) Then Return False
        Return CBool(TmpValue)
    End Function
    Function GetOffLineStringValue(ByVal TableName As String, ByVal FieldName As String) As String
        Return "" & GetOffLineValue(TableName, FieldName)
    End Function
    Function GetOffLineNumericValue(ByVal TableName As String, ByVal FieldName As String) As Double
        Return Val("" & GetOffLineValue(TableName, FieldName))
    End Function
    Function GetOfflineNumberValue(ByVal TableName As String, ByVal FieldName As String) As Double
        Return GetOffLineNumericValue(TableName, FieldName)
    End Function
    Function GetOffLineRecordCount(ByVal SQLStatement As String) As Integer
        Return GetRecordCount(SQLStatement)
    End Function
    Function GetVehicleName(ByVal VehicleID As Integer) As String
        'A sale without a vehicle (ID 0 or no match) gives "".
        Dim TmpVehicleName As String = ""
        If VehicleID <> 0 Then
            Try
                Dim cn As New SqlCeConnection(strPublicConnectionString)
                cn.Open()
                Dim cmd As New SqlCeCommand("Select YearMakeModel from CustomersVehicles where ID=@ID", cn)
                cmd.Parameters.AddWithValue("@ID", VehicleID)
                Dim dr As SqlCeDataReader = cmd.ExecuteReader()
                If dr.Read() Then TmpVehicleName = "" & dr.Item("YearMakeModel")
                dr.Close()
                cn.Close()
            Catch ex As Exception
                strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
                LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
        Return TmpVehicleName
    End Function
    Sub StartXfrRoutine()
        'Names the transfer in the log lines of the steps that follow.
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
    End Sub
    Sub WriteOnlineBooleanValue(ByVal TableName As String, ByVal FieldName As String, ByVal Value As Boolean, ByVal ID As Integer)
        Try
            Dim cn As New SqlClient.SqlConnection(strPublicOnlineConnectionString)
            cn.Open()
            Dim cmd As New SqlClient.SqlCommand("Update " & TableName & " set " & FieldName & "=@Value where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@Value", Value)
            cmd.Parameters.AddWithValue("@ID", ID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod().Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
End Module
