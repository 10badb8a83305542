''' <summary>
''' Imports customers, employees, services or products from a comma-delimited file the user picks,
''' writing each data row to the database as an UPDATE statement. Clicking Import resets the shared
''' counter and reads the file line by line, treating the first line as a header. Each later line
''' goes to SplitData, which passes its columns one at a time into PopulateVars. PopulateVars keeps
''' the values in form-level fields until it reaches the last column expected for the checked radio
''' button (8 for people, 4 for items), then calls the matching Import method, which builds the SQL
''' and adds one to the count. The same radio button chooses the help text that PopulateInfo shows.
''' </summary>
Public Class frmToolsImport
    ''' <summary>
    ''' Set to 0 at the start of each import and raised by one in every Import method after its
    ''' statement runs; btnImport_Click shows it in lblImportCount.
    ''' </summary>
    Private intImportCount As Integer
    ''' <summary>
    ''' Person columns are held in these fields between calls to PopulateVars, because each call
    ''' delivers only one column of the current line.
    ''' </summary>
    Private strFirstName As String
    Private strLastName As String
    Private strFullName As String
    Private strStreet As String
    Private strCity As String
    Private strState As String
    Private strPostalCode As String
    Private strPhone As String
    Private strEmail As String

    ''' <summary>
    ''' Services and products share these fields; strPrice sits in column 3 for services and column
    ''' 4 for products.
    ''' </summary>
    Private strItemCode As String
    Private strItemName As String
    Private strPrice As String
    Private strLength As String
    Private strQuantity As String

    ''' <summary>
    ''' Puts the chosen path in txtImportFile; nothing is read until btnImport_Click uses that text.
    ''' </summary>
    Private Sub btnGetCSVFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetCSVFile.Click
        Dim odg As New OpenFileDialog()
        Dim filename As String = ""

        With odg
            .Filter = "Comma Delimited Files|*.csv"
            .Title = "Select File to Import"
            .Multiselect = True
            .CheckFileExists = True
            .InitialDirectory = System.IO.Directory.GetCurrentDirectory()
            .ShowDialog()
            ' Only FileName is copied, so when several files are selected only one of them reaches
            ' the text box.
            txtImportFile.Text = .FileName
            .Dispose()
        End With
    End Sub

    Private Function GetFileContents(ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As String
        Dim strContents As String
        Dim objReader As System.IO.StreamReader
        Try
            objReader = New System.IO.StreamReader(FullPath)
            strContents = objReader.ReadToEnd()
            objReader.Close()
            Return strContents
        Catch Ex As Exception
            ErrInfo = Ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Opens the file named in txtImportFile and sends each data line to SplitData. The first
    ''' ReadLine result is only written to the console and never split, which is why PopulateInfo
    ''' says the first line must hold column names. Blank lines are skipped. The loop ends when
    ''' ReadLine returns Nothing.
    ''' </summary>
    Private Sub ReadFile()
        Dim ioFile As System.IO.StreamReader = Nothing
        Dim sLine As String

        Try
            ioFile = System.IO.File.OpenText(txtImportFile.Text)
            sLine = ioFile.ReadLine()
            While Not sLine Is Nothing
                Console.WriteLine(sLine)
                sLine = ioFile.ReadLine()
                ' In VB a Nothing string compares equal to "", so the final end-of-file read is
                ' not split either.
                If sLine <> "" Then
                    SplitData(sLine)
                End If
            End While
        Catch ex As Exception
            ' Any exception inside the loop, including one raised while importing a row, ends the
            ' whole read and shows this message; rows already imported stay counted.
            MsgBox("There was an error accessing the import file." & vbNewLine & "Make sure the file is not open in another application.")
        Finally
            ' The reader is closed here whether the loop finished or failed.
            If ioFile IsNot Nothing Then ioFile.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the import for the checked record type and reports how many rows were processed; the
    ''' path box is then cleared, so a second import needs a new file selection.
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        ' Only the button's cursor changes, so the wait cursor shows just while the mouse is over
        ' the button.
        Me.btnImport.Cursor = Cursors.WaitCursor
        ' A path made only of spaces is rejected here before any file access.
        If txtImportFile.Text.Trim = "" Then
            MsgBox("Invalid import file.")
            Me.btnImport.Cursor = Cursors.Default
            Exit Sub
        End If
        ' Reset before ReadFile, because the Import methods only ever add to this counter.
        intImportCount = 0
        ReadFile()
        lblImportCount.Text = CStr(intImportCount) & " records imported."
        Me.btnImport.Cursor = Cursors.Default
        MsgBox("Import complete.")
        txtImportFile.Text = ""
    End Sub

    ''' <summary>
    ''' Columns are numbered from 1 in file order. Each value is trimmed, so "Ann , Lee" gives "Ann"
    ''' and "Lee". Every comma starts a new column; quotes get no special handling.
    ''' </summary>
    Private Sub SplitData(ByVal StringToSplit As String)
        Dim intColumn As Integer = 1
        For Each itemData As String In StringToSplit.Split(","c)
            PopulateVars(intColumn, (itemData.Trim))
            intColumn = intColumn + 1
        Next
    End Sub

    ''' <summary>
    ''' Stores one column in the matching field for the checked record type and starts the import
    ''' when the last expected column arrives. A line with too few columns never reaches that
    ''' column, so nothing is imported for it. Columns past the last one are ignored. Unchecked
    ''' types ignore the data.
    ''' </summary>
    Private Sub PopulateVars(ByVal ItemNumber As Integer, ByVal ItemData As String)
        If radCustomers.Checked = True Or radEmployees.Checked = True Then
            If ItemNumber = 1 Then
                strFirstName = ItemData
            ElseIf ItemNumber = 2 Then
                strLastName = ItemData
            ElseIf ItemNumber = 3 Then
                strStreet = ItemData
            ElseIf ItemNumber = 4 Then
                strCity = ItemData
            ElseIf ItemNumber = 5 Then
                strState = ItemData
            ElseIf ItemNumber = 6 Then
                strPostalCode = ItemData
            ElseIf ItemNumber = 7 Then
                strPhone = ItemData
            ElseIf ItemNumber = 8 Then
                strEmail = ItemData
                ' FullName is first and last joined by one space, e.g. "Ann" and "Lee" give "Ann
                ' Lee"; it is passed only to ImportCustomer, since ImportEmployee builds its own.
                strFullName = strFirstName & " " & strLastName
                If radCustomers.Checked = True Then
                    ImportCustomer(strFirstName, strLastName, strFullName, strPhone, strStreet, strCity, strState, strPostalCode, strEmail)
                ElseIf radEmployees.Checked = True Then
                    ImportEmployee(strFirstName, strLastName, strStreet, strCity, strState, strPostalCode, strPhone, strEmail)
                    ' Called once for each imported employee row, straight after that row's
                    ' update.
                    UpdateEmployeeSortOrder()
                End If

            End If
        ElseIf radServices.Checked = True Then
            If ItemNumber = 1 Then
                strItemCode = ItemData
            ElseIf ItemNumber = 2 Then
                strItemName = ItemData
            ElseIf ItemNumber = 3 Then
                strPrice = ItemData
            ElseIf ItemNumber = 4 Then
                strLength = ItemData
                ' Val reads the leading number and gives 0 for text with none. Length is rounded
                ' to whole minutes, e.g. "45.6" becomes 46, and Math.Round rounds halves to even,
                ' so "30.5" becomes 30.
                ImportServices(strItemCode, strItemName, Val(strPrice), CInt(Math.Round(Val(strLength), 0)))
            End If
        ElseIf radProducts.Checked = True Then
            If ItemNumber = 1 Then
                strItemCode = ItemData
            ElseIf ItemNumber = 2 Then
                strItemName = ItemData
            ElseIf ItemNumber = 3 Then
                strQuantity = ItemData
            ElseIf ItemNumber = 4 Then
                strPrice = ItemData
                ' Quantity is rounded the same way, e.g. "12.7" becomes 13; price stays a Double.
                ImportProducts(strItemCode, strItemName, CInt(Math.Round(Val(strQuantity), 0)), Val(strPrice))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds one UPDATE for CustomersMain from the imported fields and fills all other columns
    ''' with blanks, zeros or today's date.
    ''' </summary>
    Private Sub ImportCustomer(ByVal FirstName As String, ByVal LastName As String, ByVal FullName As String, ByVal HomePhone As String, ByVal Street As String, ByVal City As String, ByVal State As String, ByVal PostalCode As String, ByVal Email As String)

        Dim strSQL As String = "Update CustomersMain SET "
        ' Each text value has its single quotes doubled so it stays inside the SQL literal, e.g.
        ' O'Brien is written as O''Brien.
        strSQL = strSQL & "FirstName='" & Replace(FirstName, "'", "''") & "', "
        strSQL = strSQL & "LastName='" & Replace(LastName, "'", "''") & "', "
        strSQL = strSQL & "FullName='" & Replace(FullName, "'", "''") & "', "
        strSQL = strSQL & "Street='" & Replace(Street, "'", "''") & "', "
        strSQL = strSQL & "City='" & Replace(City, "'", "''") & "', "
        strSQL = strSQL & "State='" & Replace(State, "'", "''") & "', "
        strSQL = strSQL & "PostalCode='" & Replace(PostalCode, "'", "''") & "', "
        strSQL = strSQL & "HomePhone='" & Replace(HomePhone, "'", "''") & "', "
        strSQL = strSQL & "PreferredEmployeeID=0, "
        strSQL = strSQL & "WorkPhone='',"
        strSQL = strSQL & "CellPhone='', "
        strSQL = strSQL & "Category='', "
        ' ContactPhone receives the same value as HomePhone.
        strSQL = strSQL & "ContactPhone='" & Replace(HomePhone, "'", "''") & "', "
        strSQL = strSQL & "ImageNameMain='', "
        strSQL = strSQL & "ImageNameBefore='', "
        strSQL = strSQL & "ImageNameAfter='', "
        strSQL = strSQL & "Gender='', "
        strSQL = strSQL & "Email='" & Replace(Email, "'", "''") & "', "
        ' Birthday, Anniversary, SpecialDay and LastLogin all get today's short date text in the
        ' current culture's format.
        strSQL = strSQL & "Birthday='" & Now().ToShortDateString & "', "
        strSQL = strSQL & "Anniversary='" & Now().ToShortDateString & "', "
        strSQL = strSQL & "SpecialDay='" & Now().ToShortDateString & "', "
        strSQL = strSQL & "EnableOnline=0, "
        strSQL = strSQL & "AppID ='" & strPublicAppID & "', "
        strSQL = strSQL & "ServiceDiscount=0,"
        strSQL = strSQL & "ProductDiscount=0,"
        strSQL = strSQL & "LID='', "
        strSQL = strSQL & "EnableCustomerApptMsg=0,"
        strSQL = strSQL & "CustomerApptMessage='', "
        strSQL = strSQL & "LastLogin='" & Now().ToShortDateString & "', "
        strSQL = strSQL & "AgeGroup='', "
        strSQL = strSQL & "SkinType='' "
        ' The updated row is the one whose ID GetMainID returns for this table and column.
        strSQL = strSQL & "where ID=" & GetMainID("CustomersMain", "FullName")
        ' The context string is the form name and the current method name, e.g. "frmToolsImport:
        ' ImportCustomer".
        RunSQLNoError(strSQL, Me.Name.ToString & ": " & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        intImportCount = intImportCount + 1
    End Sub

    Private Sub frmToolsImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtImportFile.Text = ""
        ' Pressing Escape now acts like clicking btnClose.
        Me.CancelButton = btnClose
        PopulateInfo()
    End Sub

    ''' <summary>
    ''' Rebuilds the format help for the checked radio button. If none is checked, the label is
    ''' cleared. The column order listed here is the order PopulateVars reads.
    ''' </summary>
    Private Sub PopulateInfo()
        Dim strInfo As String = ""
        If radCustomers.Checked = True Then
            strInfo = "Your Import file must be a comma delimited file with a csv extension." & vbNewLine
            strInfo = strInfo & "The data in your import file must be in the following format .." & vbNewLine
            strInfo = strInfo & "FirstName, LastName, StreetAddress, City, State, PostalCode, Phone, EmailAddress" & vbNewLine
            strInfo = strInfo & "The first line in your import file must contain column names." & vbNewLine
        ElseIf radEmployees.Checked = True Then
            strInfo = "Your Import file must be a comma delimited file with a csv extension." & vbNewLine
            strInfo = strInfo & "The data in your import file must be in the following format .." & vbNewLine
            strInfo = strInfo & "FirstName, LastName, StreetAddress, City, State, PostalCode, Phone, EmailAddress" & vbNewLine
            strInfo = strInfo & "The first line in your import file must contain column names." & vbNewLine
        ElseIf radServices.Checked = True Then
            strInfo = "Your Import file must be a comma delimited file with a csv extension." & vbNewLine
            strInfo = strInfo & "The data in your import file must be in the following format .." & vbNewLine
            strInfo = strInfo & "ItemCode, ItemName, Price, Service Length(in minutes)" & vbNewLine
            strInfo = strInfo & "The first line in your import file must contain column names." & vbNewLine
        ElseIf radProducts.Checked = True Then
            strInfo = "Your Import file must be a comma delimited file with a csv extension." & vbNewLine
            strInfo = strInfo & "The data in your import file must be in the following format .." & vbNewLine
            strInfo = strInfo & "ItemCode, ItemName, Quantity(in stock), Price" & vbNewLine
            strInfo = strInfo & "The first line in your import file must contain column names." & vbNewLine
        End If
        lblInfo.Text = strInfo
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub radCustomers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radCustomers.CheckedChanged
        PopulateInfo()
    End Sub
    ''' <summary>
    ''' Same pattern as ImportCustomer, but for EmployeesMain.
    ''' </summary>
    Private Sub ImportEmployee(ByVal FirstName As String, ByVal LastName As String, ByVal StreetAddress As String, ByVal City As String, ByVal State As String, ByVal PostalCode As String, ByVal Phone As String, ByVal EmailAddress As String)
        Dim strSQL As String = "Update EmployeesMain SET "
        strSQL = strSQL & "FirstName='" & Replace(FirstName, "'", "''") & "', "
        strSQL = strSQL & "LastName='" & Replace(LastName, "'", "''") & "', "
        ' FullName is rebuilt from the escaped first and last names, giving the same "First Last"
        ' form as strFullName.
        strSQL = strSQL & "FullName='" & Replace(FirstName, "'", "''") & " " & Replace(LastName, "'", "''") & "', "
        strSQL = strSQL & "Address='" & Replace(StreetAddress, "'", "''") & "', "
        strSQL = strSQL & "City='" & Replace(City, "'", "''") & "', "
        strSQL = strSQL & "State='" & Replace(State, "'", "''") & "', "
        strSQL = strSQL & "PostalCode='" & Replace(PostalCode, "'", "''") & "', "
        strSQL = strSQL & "Email='" & Replace(EmailAddress, "'", "''") & "', "
        strSQL = strSQL & "Category='', "
        strSQL = strSQL & "HomePhone='" & Replace(Phone, "'", "''") & "', "
        strSQL = strSQL & "CellPhone='', "
        strSQL = strSQL & "LoginID='', "
        strSQL = strSQL & "TechPassword='', "
        strSQL = strSQL & "AppID ='" & strPublicAppID & "', "
        strSQL = strSQL & "EmergencyContact1Name='', "
        strSQL = strSQL & "EmergencyContact1Phone='', "
        strSQL = strSQL & "EmergencyContact2Phone='', "
        ' Review, hire and termination dates are all set to today's short date.
        strSQL = strSQL & "LastReviewDate='" & Now().ToShortDateString & "', "
        strSQL = strSQL & "HireDate='" & Now().ToShortDateString & "', "
        strSQL = strSQL & "TerminationDate='" & Now().ToShortDateString & "', "
        strSQL = strSQL & "SocialSecurityNumber='', "
        strSQL = strSQL & "PIN='', "
        strSQL = strSQL & "Department='', "
        strSQL = strSQL & "OvertimePay=0, "
        strSQL = strSQL & "RegularPay=0, "
        ' The column name itself ends with strPublicAppInitials, so the column written depends on
        ' that value.
        strSQL = strSQL & "IncludeInApptNotebook" & strPublicAppInitials & "=1, "
        strSQL = strSQL & "BoothRenter=0, "
        strSQL = strSQL & "EnableOnline=0, "
        strSQL = strSQL & "ServiceCommission=0, "
        strSQL = strSQL & "ProductCommission=0, "
        ' All schedule times are blanked and every weekday flag is set to 0.
        strSQL = strSQL & "SundayStartTime= '',"
        strSQL = strSQL & "SundayEndTime= '',"
        strSQL = strSQL & "MondayStartTime= '',"
        strSQL = strSQL & "MondayEndTime= '',"
        strSQL = strSQL & "TuesdayStartTime= '',"
        strSQL = strSQL & "TuesdayEndTime= '',"
        strSQL = strSQL & "WednesdayStartTime= '',"
        strSQL = strSQL & "WednesdayEndTime= '',"
        strSQL = strSQL & "ThursdayStartTime= '',"
        strSQL = strSQL & "ThursdayEndTime= '',"
        strSQL = strSQL & "FridayStartTime= '',"
        strSQL = strSQL & "FridayEndTime= '',"
        strSQL = strSQL & "SaturdayStartTime= '',"
        strSQL = strSQL & "SaturdayEndTime= '',"
        strSQL = strSQL & "SundayWork = 0,"
        strSQL = strSQL & "MondayWork = 0,"
        strSQL = strSQL & "TuesdayWork = 0,"
        strSQL = strSQL & "WednesdayWork = 0,"
        strSQL = strSQL & "ThursdayWork = 0,"
        strSQL = strSQL & "FridayWork = 0,"
        strSQL = strSQL & "SaturdayWork = 0,"
        strSQL = strSQL & "ImageName='' "
        strSQL = strSQL & "where ID=" & GetMainID("EmployeesMain", "FullName")
        RunSQLNoError(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        intImportCount = intImportCount + 1
    End Sub

    ''' <summary>
    ''' Writes one service row to ItemsMainSalon with one price used for Price, NormalPrice,
    ''' SalePrice and Cost.
    ''' </summary>
    Private Sub ImportServices(ByVal ItemCode As String, ByVal ItemName As String, ByVal Price As Double, ByVal Length As Integer)
        ' A length of 0 (also what Val gives for empty or non-numeric text) becomes 15 minutes.
        If Length = 0 Then
            Length = 15
        End If
        Dim strSQL As String = "Update ItemsMainSalon SET "
        strSQL = strSQL & "ItemType='Services', "
        strSQL = strSQL & "ItemCode='" & Replace(ItemCode, "'", "''") & "', "
        strSQL = strSQL & "CategoryID=0, "
        strSQL = strSQL & "ItemName='" & Replace(ItemName, "'", "''") & "', "
        ' InvariantCulture always writes a period as the decimal mark, e.g. 12.5 becomes "12.5"
        ' even where the local format is "12,5", so the SQL number stays valid.
        strSQL = strSQL & "Price=" & Price.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "NormalPrice=" & Price.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "SalePrice=" & Price.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "Cost=" & Price.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        ' Now() is turned into text with its time part here, unlike the short dates used for
        ' products.
        strSQL = strSQL & "SaleStartDate='" & Now() & "', "
        strSQL = strSQL & "SaleEndDate='" & Now() & "', "
        strSQL = strSQL & "Tax1=0, "
        strSQL = strSQL & "Tax2=0, "
        strSQL = strSQL & "Appointments" & strPublicAppInitials & "Color=0, "
        strSQL = strSQL & "EnableOnline=0, "
        strSQL = strSQL & "Notes='', "
        ' The service length is written to OnlineDuration.
        strSQL = strSQL & "OnlineDuration=" & Length & ", "
        strSQL = strSQL & "AppID='" & strPublicAppID & "' "
        strSQL = strSQL & "where ID=" & GetMainID("ItemsMainSalon", "ItemName")
        ' Unlike the other three Import methods, this one calls RunSQL instead of RunSQLNoError.
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        intImportCount = intImportCount + 1
    End Sub

    ''' <summary>
    ''' Writes one product row to ItemsMainSalon. Price is copied to all four price columns as in
    ''' ImportServices, and most other columns are blanked or set to 0.
    ''' </summary>
    Private Sub ImportProducts(ByVal ItemCode As String, ByVal ItemName As String, ByVal Quantity As Integer, ByVal Price As Double)
        Dim strSQL As String = "Update ItemsMainSalon SET "
        strSQL = strSQL & "ItemType='Products', "
        strSQL = strSQL & "ItemCode='" & Replace(ItemCode, "'", "''") & "', "
        strSQL = strSQL & "Category='', "
        strSQL = strSQL & "ItemSize='', "
        strSQL = strSQL & "Brand='', "
        strSQL = strSQL & "ItemName='" & Replace(ItemName, "'", "''") & "', "
        ' Quantity is an Integer, so it goes into the SQL as a plain number without quotes.
        strSQL = strSQL & "Quantity=" & Quantity & ", "
        strSQL = strSQL & "SupplierID=0, "
        strSQL = strSQL & "Price=" & Price.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "NormalPrice=" & Price.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "SalePrice=" & Price.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "Cost=" & Price.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "SaleStartDate='" & Now().ToShortDateString & "', "
        strSQL = strSQL & "SaleEndDate='" & Now().ToShortDateString & "', "
        strSQL = strSQL & "Tax1=0, "
        strSQL = strSQL & "Tax2=0, "
        strSQL = strSQL & "DisplayOnline=0, "
        strSQL = strSQL & "OnlineDuration=0, "
        strSQL = strSQL & "Notes='', "
        strSQL = strSQL & "StockLevel=0, "
        strSQL = strSQL & "ReorderQty=0, "
        strSQL = strSQL & "ImageName='0' "
        strSQL = strSQL & "where ID=" & GetMainID("ItemsMainSalon", "ItemName")
        RunSQLNoError(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        intImportCount = intImportCount + 1
    End Sub

    ''' <summary>
    ''' Switching type clears the path, so a file picked for one layout is not imported with
    ''' another. CheckedChanged also fires on the radio button being unchecked, so PopulateInfo can
    ''' run twice per switch.
    ''' </summary>
    Private Sub radEmployees_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEmployees.CheckedChanged
        txtImportFile.Text = ""
        PopulateInfo()
    End Sub

    Private Sub radServices_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radServices.CheckedChanged
        txtImportFile.Text = ""
        PopulateInfo()
    End Sub

    Private Sub radProducts_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radProducts.CheckedChanged
        txtImportFile.Text = ""
        PopulateInfo()
    End Sub

    ''' <summary>
    ''' Opens the import help document through DisplayHelp.
    ''' </summary>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        DisplayHelp("SSImportData.pdf")
    End Sub
End Class
