''' <summary>
''' Shared helpers for cleaning text, checking email format, resizing images, formatting numbers,
''' checking permissions, looking up clients, opening help, backing up the database file and storing
''' payment responses. State passes through public module-level values: the connection string, app
''' initials, app ID and login ID are read here, and the permission checks write their answers into
''' public flags instead of returning them, so callers must set the inputs first and read the flags
''' afterward. Most database and file work catches its own exceptions and sends them to LogError.
''' After a failure the caller sees only a default result, such as False or no file.
''' </summary>
Module modUtils2
    ''' <summary>
    ''' Each listed punctuation character is removed by one Replace pass. Letters, digits, spaces,
    ''' hyphens, underscores and double quotes survive, so "O'Brien, Jr." becomes "OBrien Jr". With
    ''' no As clause the result is typed Object.
    ''' </summary>
    Public Function RemoveIllegalCharacters(ByVal strString As String)
        'remove most common illegal characters
        Dim strReturnString As Object
        strReturnString = strString
        strReturnString = Replace(strReturnString, ",", "")
        strReturnString = Replace(strReturnString, ".", "")
        strReturnString = Replace(strReturnString, "<", "")
        strReturnString = Replace(strReturnString, ">", "")
        strReturnString = Replace(strReturnString, "?", "")
        strReturnString = Replace(strReturnString, "/", "")
        strReturnString = Replace(strReturnString, ";", "")
        strReturnString = Replace(strReturnString, ":", "")
        strReturnString = Replace(strReturnString, "'", "")
        strReturnString = Replace(strReturnString, "{", "")
        strReturnString = Replace(strReturnString, "[", "")
        strReturnString = Replace(strReturnString, "]", "")
        strReturnString = Replace(strReturnString, "}", "")
        strReturnString = Replace(strReturnString, "|", "")
        strReturnString = Replace(strReturnString, "\", "")
        strReturnString = Replace(strReturnString, "=", "")
        strReturnString = Replace(strReturnString, "+", "")
        strReturnString = Replace(strReturnString, "`", "")
        strReturnString = Replace(strReturnString, "~", "")
        strReturnString = Replace(strReturnString, "!", "")
        strReturnString = Replace(strReturnString, "@", "")
        strReturnString = Replace(strReturnString, "#", "")
        strReturnString = Replace(strReturnString, "$", "")
        strReturnString = Replace(strReturnString, "%", "")
        strReturnString = Replace(strReturnString, "^", "")
        strReturnString = Replace(strReturnString, "&", "")
        strReturnString = Replace(strReturnString, "*", "")
        strReturnString = Replace(strReturnString, "(", "")
        strReturnString = Replace(strReturnString, ")", "")
        Return strReturnString
    End Function
    Function ValidEmailAddress(ByVal EmailAddress As String) As Boolean
        Dim mc As System.Text.RegularExpressions.Match
        Dim Pattern As String
        ValidEmailAddress = True
        Pattern = "^[a-zA-Z][\w\.-]*[a-zA-Z0-9]@[a-zA-Z0-9][\w\.-]*[a-zA-Z0-9]\.[a-zA-Z][a-zA-Z\.]*[a-zA-Z]$"
        ' A Nothing address makes Regex.Match throw, and nothing here catches it.
        mc = System.Text.RegularExpressions.Regex.Match(EmailAddress, Pattern)
        If mc.Success Then
            ValidEmailAddress = True
        Else
            ValidEmailAddress = False
        End If
    End Function
    ''' <summary>
    ''' The whole source is stretched to exactly Width by Height, so the aspect ratio is not kept.
    ''' The file is always written as BMP, whatever extension TargetImageName has. A missing source
    ''' or a zero or negative size throws inside the Try, so the error is logged and no file is
    ''' written.
    ''' </summary>
    Public Sub ResizeImage(ByVal SourceImageName As String, ByVal TargetImageName As String, ByVal Width As Integer, ByVal Height As Integer)
        Dim objBitmap As Bitmap = Nothing
        Dim objGraphics As Graphics = Nothing
        Dim objTargetBitmap As Bitmap = Nothing
        Try
            objBitmap = New Bitmap(SourceImageName)
            objTargetBitmap = New Bitmap(Width, Height)
            objGraphics = Graphics.FromImage(objTargetBitmap)
            ' Bicubic sampling smooths the result when the image is scaled up or down.
            objGraphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            ' The source rectangle covers the whole original and the destination covers the whole
            ' target, so the entire picture is scaled rather than cropped.
            objGraphics.DrawImage(objBitmap, New Rectangle(0, 0, Width, Height), New Rectangle(0, 0, objBitmap.Width, objBitmap.Height), GraphicsUnit.Pixel)
            objGraphics.Dispose()
            ' The Graphics object is released before saving, so all drawing has finished when the
            ' file is written.
            objTargetBitmap.Save(TargetImageName, System.Drawing.Imaging.ImageFormat.Bmp)
            objBitmap.Dispose()
            objTargetBitmap.Dispose()
        Catch ex As System.Exception
            LogError("modUtils2: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ")
        Finally
            ' This releases whatever was created before an exception. A Bitmap loaded from a file
            ' keeps that file locked until it is disposed.
            If objGraphics IsNot Nothing Then objGraphics.Dispose()
            If objBitmap IsNot Nothing Then objBitmap.Dispose()
            If objTargetBitmap IsNot Nothing Then objTargetBitmap.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Only existence is tested; the file is never opened or decoded. A Nothing or empty name gives
    ''' False.
    ''' </summary>
    Public Function ValidateImage(ByVal FileName As String) As Boolean
        ValidateImage = True
        If Not System.IO.File.Exists(FileName) Then
            ValidateImage = False
        End If
    End Function
    Public Function ParseSuffix(ByVal DataToParse As String, ByVal CharactersToParse As Integer) As String
        ' Right returns the last N characters, so ("INV1234", 3) gives "234". A count longer than
        ' the string returns the whole string, and a negative count throws.
        Return Microsoft.VisualBasic.Right(DataToParse, CharactersToParse)
    End Function
    ''' <summary>
    ''' Only a message box is shown. The caller must stop the requested action itself.
    ''' </summary>
    Public Sub LiteVersionMessage()
        Dim strPrompt As String = "This feature is unavailable in the free Lite version of Smart Salon Manager" & vbCrLf
        strPrompt = strPrompt & "Please contact ralraTec.com to obtain an upgrade."
        MsgBox(strPrompt, MsgBoxStyle.Information, "Smart Salon Manager Free Lite Version")
    End Sub
    Public Function FormatNumber2(ByVal Number As Double)
        ' The number of places comes from the public rounding setting. A leading zero is kept,
        ' negatives use a minus sign and digits are not grouped, so with 2 places 1234.5 becomes
        ' "1234.50" and .5 becomes "0.50".
        FormatNumber2 = FormatNumber(Number, intPublicRoundingDecimalPlaces, TriState.True, TriState.False, TriState.False)
    End Function
    ''' <summary>
    ''' The answer goes into booPublicSecurityAllowView. The column read is the module name plus
    ''' "View", so "Appointments" reads AppointmentsView. If there is no row for the login, no such
    ''' column, or any error, the flag stays False. This also sets strPublicProcedureName, which the
    ''' log messages in this module use.
    ''' </summary>
    Public Sub SecurityViewCheck(ByVal strSecurityViewCheckModuleName)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        'booPublicSecurityAllowView must be declared public to this sub
        'We assume that View Access has been denied unless the logic determines otherwise 
        booPublicSecurityAllowView = False
        Dim conSecurityViewCheck As SqlServerCe.SqlCeConnection = Nothing
        Dim datreadSecurityViewCheck As SqlServerCe.SqlCeDataReader = Nothing
        Try
            Dim strSQL As String
            ' The table name carries the app initials. The login is passed as a parameter, and
            ' Nothing becomes an empty string.
            strSQL = "Select * from SecuritySettings" & strPublicAppInitials & " where LoginID=@LoginID"
            Dim comSecurityViewCheck As SqlServerCe.SqlCeCommand
            conSecurityViewCheck = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conSecurityViewCheck.Open()
            comSecurityViewCheck = New SqlServerCe.SqlCeCommand(strSQL, conSecurityViewCheck)
            comSecurityViewCheck.Parameters.AddWithValue("@LoginID", If(strPublicLoginID, ""))
            datreadSecurityViewCheck = comSecurityViewCheck.ExecuteReader
            ' Only the first row for the login is read.
            If datreadSecurityViewCheck.Read Then
                If datreadSecurityViewCheck.Item(strSecurityViewCheckModuleName & "View") = True Then
                    booPublicSecurityAllowView = True
                End If
            End If
            ' These closes handle the success path; Finally repeats them for the case where an
            ' exception skipped them.
            datreadSecurityViewCheck.Close()
            conSecurityViewCheck.Close()
        Catch ex As Exception
            LogError("modUtils2: " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If datreadSecurityViewCheck IsNot Nothing Then datreadSecurityViewCheck.Close()
            If conSecurityViewCheck IsNot Nothing Then conSecurityViewCheck.Close()
        End Try
    End Sub
    ''' <summary>
    ''' This works like the view check but fills booPublicSecurityAllowModify from the module name
    ''' plus "Modify". The login "admin", in any letter case, is granted access without touching the
    ''' database.
    ''' </summary>
    Public Sub SecurityModifyCheck(ByVal SecurityModifyCheckModuleName As String)
        'booPublicSecurityAllowModify must be declared public to this sub
        'We assume that Modify Access has been denied unless the logic determines otherwise 
        booPublicSecurityAllowModify = False
        If LCase(strPublicLoginID) = "admin" Then
            booPublicSecurityAllowModify = True
            Exit Sub
        End If
        Dim conSecurityModifyCheck As SqlServerCe.SqlCeConnection = Nothing
        Dim datreadSecurityModifyCheck As SqlServerCe.SqlCeDataReader = Nothing
        Try
            Dim strSQL As String
            strSQL = "Select * from SecuritySettings" & strPublicAppInitials & " where LoginID=@LoginID"
            Dim comSecurityModifyCheck As SqlServerCe.SqlCeCommand
            conSecurityModifyCheck = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conSecurityModifyCheck.Open()
            comSecurityModifyCheck = New SqlServerCe.SqlCeCommand(strSQL, conSecurityModifyCheck)
            comSecurityModifyCheck.Parameters.AddWithValue("@LoginID", If(strPublicLoginID, ""))
            datreadSecurityModifyCheck = comSecurityModifyCheck.ExecuteReader
            If datreadSecurityModifyCheck.Read Then
                If datreadSecurityModifyCheck.Item(SecurityModifyCheckModuleName & "Modify") = True Then
                    booPublicSecurityAllowModify = True
                End If
            End If
            datreadSecurityModifyCheck.Close()
            conSecurityModifyCheck.Close()
        Catch ex As Exception
            LogError("modUtils:" & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If datreadSecurityModifyCheck IsNot Nothing Then datreadSecurityModifyCheck.Close()
            If conSecurityModifyCheck IsNot Nothing Then conSecurityModifyCheck.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The match is an exact FullName among rows whose APPID contains the current app ID anywhere,
    ''' because of the % on both sides. An app ID "SS" therefore matches APPID "SS" or "XSSY". A
    ''' database error returns False, the same as not found.
    ''' </summary>
    Public Function IsAClient(ByVal ClientName As String) As Boolean
        IsAClient = False
        Try
            Dim strSQL As String
            strSQL = "Select ID from CustomersMain where APPID LIKE @AppID AND FullName=@FullName"
            Dim conIsAClient As SqlServerCe.SqlCeConnection
            Dim comIsAClient As SqlServerCe.SqlCeCommand
            Dim datreadIsAClient As SqlServerCe.SqlCeDataReader
            conIsAClient = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conIsAClient.Open()
            comIsAClient = New SqlServerCe.SqlCeCommand(strSQL, conIsAClient)
            comIsAClient.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            comIsAClient.Parameters.AddWithValue("@FullName", If(ClientName, ""))
            datreadIsAClient = comIsAClient.ExecuteReader
            If datreadIsAClient.Read Then
                'Set function value to true because the name was found
                IsAClient = True
            End If
            datreadIsAClient.Close()
            conIsAClient.Close()
        Catch ex As Exception
            LogError("modUtils2: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    Public Sub DisplayHelp(ByVal HelpFile As String)
        Dim strPrgmStartupPath As String
        ' The folder comes from the running assembly's location rather than the current working
        ' directory. The file name is then handed to RunExternalProgram to open.
        strPrgmStartupPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        RunExternalProgram(strPrgmStartupPath & "\" & HelpFile)
    End Sub
    ''' <summary>
    ''' The open database file is copied to the backup folder under a time-stamped name. Nothing
    ''' happens if the source file is missing, and errors are logged.
    ''' </summary>
    Public Sub AutoBackup()
        Dim strSourceFile As String
        Dim strTargetFile As String
        Dim strAutoBackupLocation As String
        Dim strDateTimeStamp As String
        Try
            strAutoBackupLocation = GetStringSetting("SettingsMain", "AutoBackupLocation")
            ' An empty or blank setting falls back to the built-in folder.
            If strAutoBackupLocation.Trim = "" Then
                strAutoBackupLocation = "c:\CalvaTor\db\"
            End If
            ' Assigning a Date to a String uses the current culture's general format. The next
            ' three lines turn slashes into hyphens and drop spaces and colons so the text can sit
            ' in a file name. For example, a time "9:05:07 AM" becomes "90507AM".
            strDateTimeStamp = Date.Now
            strDateTimeStamp = strDateTimeStamp.Replace("/", "-")
            strDateTimeStamp = strDateTimeStamp.Replace(" ", "")
            strDateTimeStamp = strDateTimeStamp.Replace(":", "")
            ' The database the program has open: C:\CalvaTor\db\CalvaTor.sdf, or the one Select
            ' Database has put in the path setting.
            strSourceFile = Split(Split(strPublicConnectionString, "Data Source=")(1), ";")(0)
            strTargetFile = strAutoBackupLocation & "\CalvaTorBackup" & strDateTimeStamp & ".sdf"
            If System.IO.File.Exists(strSourceFile) Then
                ' File.Copy does not overwrite. Two backups within the same second produce the
                ' same name, so the second throws and is only logged.
                System.IO.File.Copy(strSourceFile, strTargetFile)
            End If
        Catch ex As Exception
            LogError("modUtils2: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ")
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' One row is inserted into the payment response table for the current app initials. Nothing
    ''' strings are stored as empty strings, not NULL. No return value is ever assigned, so callers
    ''' learn of failure only from the log.
    ''' </summary>
    Public Function WritePaymoverResponses(ByVal DateTimeStamp As DateTime, _
                                            ByVal OrderID As Integer, _
                                            ByVal PaymoverOrderID As String, _
                                            ByVal TransactionType As String, _
                                            ByVal ResponseCode As String, _
                                            ByVal ResponseCodeText As String, _
                                            ByVal BankApprovalCode As String, _
                                            ByVal ReferenceID As String)
        Dim strSQL As String
        strSQL = "Insert into PaymoverResponses" & strPublicAppInitials & " ("
        strSQL = strSQL & "DateTimeStamp, "
        strSQL = strSQL & "OrderID, "
        strSQL = strSQL & "TransactionType, "
        strSQL = strSQL & "PaymoverOrderID, "
        strSQL = strSQL & "ResponseCode, "
        strSQL = strSQL & "ResponseCodeText, "
        strSQL = strSQL & "BankApprovalCode, "
        strSQL = strSQL & "ReferenceID "
        strSQL = strSQL & ") Values ( "
        strSQL = strSQL & "@DateTimeStamp,"
        strSQL = strSQL & "@OrderID,"
        strSQL = strSQL & "@TransactionType,"
        strSQL = strSQL & "@PaymoverOrderID,"
        strSQL = strSQL & "@ResponseCode,"
        strSQL = strSQL & "@ResponseCodeText,"
        strSQL = strSQL & "@BankApprovalCode,"
        strSQL = strSQL & "@ReferenceID"
        strSQL = strSQL & ")"
        Dim conWritePaymoverResponses As SqlServerCe.SqlCeConnection = Nothing
        Try
            Dim comWritePaymoverResponses As SqlServerCe.SqlCeCommand
            conWritePaymoverResponses = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conWritePaymoverResponses.Open()
            comWritePaymoverResponses = New SqlServerCe.SqlCeCommand(strSQL, conWritePaymoverResponses)
            comWritePaymoverResponses.Parameters.AddWithValue("@DateTimeStamp", DateTimeStamp)
            comWritePaymoverResponses.Parameters.AddWithValue("@OrderID", OrderID)
            comWritePaymoverResponses.Parameters.AddWithValue("@TransactionType", If(TransactionType, ""))
            comWritePaymoverResponses.Parameters.AddWithValue("@PaymoverOrderID", If(PaymoverOrderID, ""))
            comWritePaymoverResponses.Parameters.AddWithValue("@ResponseCode", If(ResponseCode, ""))
            ' Single quotes are removed from the response text before it is stored.
            comWritePaymoverResponses.Parameters.AddWithValue("@ResponseCodeText", Replace(If(ResponseCodeText, ""), "'", ""))
            comWritePaymoverResponses.Parameters.AddWithValue("@BankApprovalCode", If(BankApprovalCode, ""))
            comWritePaymoverResponses.Parameters.AddWithValue("@ReferenceID", If(ReferenceID, ""))
            comWritePaymoverResponses.ExecuteNonQuery()
            conWritePaymoverResponses.Close()
        Catch ex As Exception
            LogError("modUtilsAppts:" & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ")
        Finally
            ' The connection is closed even when the insert throws.
            If conWritePaymoverResponses IsNot Nothing Then conWritePaymoverResponses.Close()
        End Try
    End Function
End Module
