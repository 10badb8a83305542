' Adds an entry to the resource waiting list. On load it clears the three combos, shows
' instructions and fills the customer, service and employee lists from the database for the
' current app ID. Picking an item in a combo stores that item's ID in a field. Save runs
' Validations first, and only when booPassValidations is still True does it pass the customer ID
' to frmResourceWaitingListMain, build an insert from the stored IDs and hand it to RunSQL. When
' the customer ID matches no row, Validations offers to open frmCustomersMod.
Imports System.Data.SqlServerCe

Public Class frmResourceWaitingListAdd

    ''' <summary>
    ''' Set to True at the start of Validations and to False by any failed check, a declined
    ''' new-customer prompt or an exception; only the save handler reads it.
    ''' </summary>
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' ID of the selected customer item; Validations forces it to 0 when no list item is selected.
    ''' </summary>
    Dim intCustomerID As Integer
    ''' <summary>
    ''' Changed only by the combo's SelectedIndexChanged handler, so it keeps its last value if the
    ''' selection is lost.
    ''' </summary>
    Dim intEmployeeID As Integer
    Dim intServiceID As Integer
    ''' <summary>
    ''' Filled by ParseName for the "does not exist" prompt.
    ''' </summary>
    Public strFirstName As String
    Public strLastName As String
    ''' <summary>
    ''' Used by WriteData; the other methods declare a local strSQL that hides this field.
    ''' </summary>
    Public strSQL As String

    Private Sub frmResourceWaitingListAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ClearFields()
        ' Lets Escape close the form through btnClose.
        Me.CancelButton = Me.btnClose
        PopulateMessage()
        PopulateCombos()
    End Sub

    ''' <summary>
    ''' Each of the three lists loads in its own Try, so a failure is logged and the remaining lists
    ''' still load. Each item is a VDPair holding the row ID and the display text.
    ''' </summary>
    Private Sub PopulateCombos()
        cmbCustomerName.Items.Clear()

        Try
            Dim cmdSelect As SqlCeCommand
            Dim conSelect As SqlCeConnection
            Dim drSelect As SqlCeDataReader
            Dim strSQL As String

            ' LIKE with wildcards on both sides matches rows whose AppID contains the current app
            ' ID anywhere. Rows are sorted by LastName, but FullName is what is shown.
            strSQL = "SELECT ID, FullName, LastName from CustomersMain where AppID LIKE '%" & strPublicAppID & "%' order by LastName"

            conSelect = New SqlCeConnection(strPublicConnectionString)
            conSelect.Open()
            cmdSelect = New SqlCeCommand(strSQL, conSelect)

            drSelect = cmdSelect.ExecuteReader
            While drSelect.Read() 'Read the values into the combo
                ' Prefixing "" makes a null FullName show as empty text.
                cmbCustomerName.Items.Add(New VDPair(drSelect("ID"), "" & drSelect("FullName")))
            End While

            drSelect.Close()
            conSelect.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name()
            Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        cmbService.Items.Clear()

        Try
            Dim cmdSelect As SqlCeCommand
            Dim conSelect As SqlCeConnection
            Dim drSelect As SqlCeDataReader
            Dim strSQL As String

            ' Only items whose ItemType is 'Services' are offered.
            strSQL = "SELECT ID, ItemName from ItemsMainSalon where ItemType='Services' and AppID LIKE '%" & strPublicAppID & "%' order by ItemName"

            conSelect = New SqlCeConnection(strPublicConnectionString)
            conSelect.Open()
            cmdSelect = New SqlCeCommand(strSQL, conSelect)

            drSelect = cmdSelect.ExecuteReader
            While drSelect.Read() 'Read the values into the combo
                cmbService.Items.Add(New VDPair(drSelect("ID"), "" & drSelect("ItemName")))
            End While

            drSelect.Close()
            conSelect.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name()
            Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        cmbRequestedEmployee.Items.Clear()

        Try
            Dim cmdSelect As SqlCeCommand
            Dim conSelect As SqlCeConnection
            Dim drSelect As SqlCeDataReader
            Dim strSQL As String

            strSQL = "SELECT ID, FullName, LastName from EmployeesMain where AppID LIKE '%" & strPublicAppID & "%' order by LastName"
            conSelect = New SqlCeConnection(strPublicConnectionString)
            conSelect.Open()
            cmdSelect = New SqlCeCommand(strSQL, conSelect)

            drSelect = cmdSelect.ExecuteReader
            While drSelect.Read() 'Read the values into the combo
                cmbRequestedEmployee.Items.Add(New VDPair(drSelect("ID"), "" & drSelect("FullName")))
            End While

            drSelect.Close()
            conSelect.Close()
        Catch ex As Exception
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name()
            Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    Private Sub PopulateMessage()
        Dim strMessage As String

        strMessage = "Choose a client using the drop-down box below." & vbNewLine
        strMessage = strMessage & "If this is a new client, enter the client's" & vbNewLine
        strMessage = strMessage & "first and last name in the drop-down box."

        lblMsg.Text = strMessage
    End Sub

    ''' <summary>
    ''' The customer ID goes to the main form before the row is written.
    ''' </summary>
    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()

        If booPassValidations = True Then
            frmResourceWaitingListMain.intCustomerID = intCustomerID
            WriteData()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Each column named in the list gets the value at the same position in the Values part, so the
    ''' two lists must change together.
    ''' </summary>
    Private Sub WriteData()

        'Insert values

        strSQL = "Insert into " & strPublicAppInitials & "ResourceWaitingListMain ("
        strSQL = strSQL & "DateTimeEntered,"
        strSQL = strSQL & "CustomerID,"
        strSQL = strSQL & "CustomerName,"
        strSQL = strSQL & "EmployeeRequestedID,"
        strSQL = strSQL & "ServiceID,"
        strSQL = strSQL & "Serviced,"
        strSQL = strSQL & "AppID"
        strSQL = strSQL & ") Values ( "

        ' Date.Now goes in as year-month-day text, the same under every culture.
        strSQL = strSQL & "'" & Date.Now.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "',"
        strSQL = strSQL & "" & intCustomerID & ","
        ' Doubles apostrophes so the literal stays closed, e.g. O'Neil becomes O''Neil. The name
        ' comes from the typed text, not from the list item.
        strSQL = strSQL & "'" & Replace(cmbCustomerName.Text, "'", "''") & "',"
        strSQL = strSQL & "" & intEmployeeID & ","
        strSQL = strSQL & "" & intServiceID & ","
        ' New entries start with Serviced set to 0.
        strSQL = strSQL & "0,"
        strSQL = strSQL & "'" & strPublicAppID & "')"

        RunSQL(strSQL, Me.Name.ToString & ":" & Reflection.MethodInfo.GetCurrentMethod.Name())
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, so at most one message appears. Service
    ''' and employee must be list items, while the customer may be free text.
    ''' </summary>
    Private Sub Validations()

        booPassValidations = True

        If cmbCustomerName.Text = "" Then
            booPassValidations = False
            MsgBox("Invalid Client name.", vbInformation)
            Exit Sub
        End If

        If cmbService.Text = "" OrElse cmbService.SelectedIndex = -1 Then
            booPassValidations = False
            MsgBox("Invalid Service.", vbInformation)
            Exit Sub
        End If

        If cmbRequestedEmployee.Text = "" OrElse cmbRequestedEmployee.SelectedIndex = -1 Then
            booPassValidations = False
            MsgBox("Invalid Employee name.", vbInformation)
            Exit Sub
        End If

        Try

            Dim cmdSelect As SqlCeCommand
            Dim conSelect As SqlCeConnection
            Dim drSelect As SqlCeDataReader
            Dim strSQL As String

            ' The lookup uses the ID of the selected list item, not the typed text. With no item
            ' selected, the ID is 0.
            If cmbCustomerName.SelectedIndex = -1 Then intCustomerID = 0
            strSQL = "SELECT ID from CustomersMain where ID=" & intCustomerID

            conSelect = New SqlCeConnection(strPublicConnectionString)
            conSelect.Open()
            cmdSelect = New SqlCeCommand(strSQL, conSelect)
            drSelect = cmdSelect.ExecuteReader
            ' No row means the ID matches no customer, including the 0 set for typed text, so the
            ' user is asked whether to add one.
            If Not drSelect.Read Then 'if record does not exist
                Call ParseName()
                Dim msg As String = strFirstName & " " & strLastName & " does not exist.  Add as a new customer?"

                Dim result As DialogResult = MessageBox.Show(msg, "", MessageBoxButtons.YesNo)
                If result.Equals(Windows.Forms.DialogResult.Yes) Then
                    ' booPassValidations stays True here, so saving continues with intCustomerID
                    ' as it stands after the dialog closes.
                    CreateCustomer()
                Else
                    booPassValidations = False
                    MsgBox("Please enter/choose another customer name.")
                    ' Clearing the text makes the next save stop at the empty-name check until a
                    ' name is chosen or typed.
                    cmbCustomerName.Text = ""
                    drSelect.Close()
                    conSelect.Close()
                    Exit Sub
                End If
            End If
            drSelect.Close()
            conSelect.Close()

        Catch ex As Exception
            ' Any database error blocks the save.
            booPassValidations = False
            strPublicProcedureName = Reflection.MethodInfo.GetCurrentMethod.Name()
            Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    Private Sub cmbCustomerName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCustomerName.LostFocus
        ' Leading and trailing spaces are removed before the name reaches the checks or the
        ' insert.
        cmbCustomerName.Text = Trim(cmbCustomerName.Text)
    End Sub

    Private Sub cmbCustomerName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCustomerName.SelectedIndexChanged
        Try
            ' With no selected item the cast yields Nothing, so reading Value throws. The empty
            ' Catch then leaves the previous ID in place.
            intCustomerID = CInt(CType(cmbCustomerName.SelectedItem, VDPair).Value)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ParseName()

        Dim names() As String

        ' Splits on single spaces. "Ann Marie Lee" gives first name "Ann" and last name "Marie",
        ' and "Lee" is dropped. A single word gives an empty last name.
        names = cmbCustomerName.Text.Split(" ".ToCharArray)
        strFirstName = names(0)
        If names.Length > 1 Then
            strLastName = names(1)
        Else
            strLastName = ""
        End If

    End Sub

    Private Sub CreateCustomer()
        ' The caller name is set before the dialog opens, and ShowDialog blocks until
        ' frmCustomersMod closes.
        strPublicfrmCustomersModCalledFrom = "frmApptsWaitingListAdd"
        frmCustomersMod.ShowDialog()
    End Sub

    Private Sub cmbRequestedEmployee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRequestedEmployee.SelectedIndexChanged
        Try
            intEmployeeID = CInt(CType(cmbRequestedEmployee.SelectedItem, VDPair).Value)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbService_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbService.SelectedIndexChanged
        Try
            intServiceID = CInt(CType(cmbService.SelectedItem, VDPair).Value)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the text is cleared here; PopulateCombos clears the items.
    ''' </summary>
    Private Sub ClearFields()
        cmbCustomerName.Text = ""
        cmbRequestedEmployee.Text = ""
        cmbService.Text = ""
    End Sub

End Class
