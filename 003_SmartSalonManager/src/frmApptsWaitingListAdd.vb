' Adds a client to the salon waiting list. On load, three combo boxes are filled with VDPair items
' from the customer, service and employee tables, filtered by the current AppID. Choosing an item
' stores its ID in a field. Save runs Validations, which sets booPassValidations; only when that
' flag is True does it pass the customer ID to frmApptsWaitingListMain, insert a WaitingListMain
' row through RunSQL and close. A typed client name with no selected item leads to an offer to
' open frmCustomersMod as a dialog.
Imports System.Data.SqlServerCe

Public Class frmApptsWaitingListAdd

    Dim TranslateDates As New TranslateDates
    ''' <summary>
    ''' Written by Validations and read by the Save handler straight after it, so Validations must
    ''' run first on every save.
    ''' </summary>
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' These IDs are set in the SelectedIndexChanged handlers; typing text without picking an
    ''' item leaves them as they were (0 on a new form), except that Validations resets
    ''' intCustomerID to 0 when no client item is selected.
    ''' </summary>
    Dim intCustomerID As Integer
    Dim intEmployeeID As Integer
    Dim intServiceID As Integer

    ''' <summary>
    ''' Filled by ParseName from the typed client text and used only to build the "does not exist"
    ''' prompt.
    ''' </summary>
    Public strFirstName As String
    Public strLastName As String

    ''' <summary>
    ''' Holds the INSERT text built by WriteData; PopulateCombos and Validations declare their own
    ''' local strSQL, which hides this field.
    ''' </summary>
    Public strSQL As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Empties only the typed text; the combo items stay until PopulateCombos clears and reloads
    ''' them.
    ''' </summary>
    Private Sub ClearFields()
        cmbCustomerName.Text = ""
        cmbRequestedEmployee.Text = ""
        cmbService.Text = ""
    End Sub

    Private Sub frmApptsWaitingListAdd_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ClearFields()
    End Sub

    Private Sub frmApptsWaitingListAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Makes Escape act like the Close button.
        Me.CancelButton = btnClose
        PopulateMessage()
        PopulateCombos()
    End Sub

    Private Sub PopulateCombos()

        Dim cmd As SqlCeCommand
        Dim cn As SqlCeConnection
        Dim dr As SqlCeDataReader
        Dim strSQL As String

        cmbCustomerName.Items.Clear()
        ' Each of the three combo loads has its own Try, so an error is logged and the remaining
        ' combos are still loaded.
        Try
            strSQL = "SELECT ID, FullName, LastName from CustomersMain where AppID LIKE @AppID order by LastName"
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            ' The pattern puts wildcards on both sides, so any AppID that contains strPublicAppID
            ' matches, not only an exact match.
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dr = cmd.ExecuteReader
            While dr.Read
                ' Concatenating with "" turns a DBNull FullName into an empty string; the item
                ' keeps the row ID as its Value for the SelectedIndexChanged handlers.
                cmbCustomerName.Items.Add(New VDPair(dr.Item("ID"), "" & dr.Item("FullName")))
            End While

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString + ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' SERVICES COMBO
        cmbService.Items.Clear()
        Try
            ' Only items whose ItemType is 'Services' are offered.
            strSQL = "SELECT ID, ItemName from ItemsMainSalon where ItemType='Services' and AppID LIKE @AppID order by ItemName"
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dr = cmd.ExecuteReader
            While dr.Read
                cmbService.Items.Add(New VDPair(dr.Item("ID"), "" & dr.Item("ItemName")))
            End While

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString + ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' EMPLOYEE FOR SERVICE COMBO
        cmbRequestedEmployee.Items.Clear()
        Try
            strSQL = "SELECT ID, FullName, LastName from EmployeesMain where AppID LIKE @AppID order by LastName"
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dr = cmd.ExecuteReader
            While dr.Read
                cmbRequestedEmployee.Items.Add(New VDPair(dr.Item("ID"), "" & dr.Item("FullName")))
            End While

            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString + ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    Private Sub PopulateMessage()
        Dim strMsg As String
        strMsg = "Choose a client using the drop-down box below." & vbCrLf
        strMsg = strMsg & "If this is a new client, enter the client's" & vbCrLf
        strMsg = strMsg & "first and last name in the drop-down box."
        lblMsg.Text = strMsg
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        If booPassValidations = True Then
            ' Hands the current customer ID to the main form before the row is written.
            frmApptsWaitingListMain.intCustomerID = intCustomerID
            WriteData()
            Me.Close()
        End If
    End Sub

    Private Sub WriteData()

        strSQL = "Insert into WaitingListMain ("
        strSQL = strSQL + "DateTimeEntered,"
        strSQL = strSQL + "CustomerID,"
        strSQL = strSQL + "CustomerName,"
        strSQL = strSQL + "EmployeeRequestedID,"
        strSQL = strSQL + "ServiceID,"
        strSQL = strSQL + "Serviced,"
        strSQL = strSQL + "AppID"
        strSQL = strSQL + ") Values ( "

        strSQL = strSQL & "'" & TranslateDates.MakeUSDateLongDate(CStr(Date.Now)) & "',"
        strSQL = strSQL & "" & intCustomerID & ","
        ' The name is stored as typed or selected, with single quotes doubled so the SQL literal
        ' stays intact, e.g. O'Neil becomes O''Neil. The ID values are Integers and are
        ' concatenated without quotes.
        strSQL = strSQL & "'" & Replace(Me.cmbCustomerName.Text, "'", "''") & "',"
        strSQL = strSQL & "" & intEmployeeID & ","
        strSQL = strSQL & "" & intServiceID & ","
        ' A new waiting-list entry starts with Serviced set to 0.
        strSQL = strSQL & "0,"
        strSQL = strSQL & "'" & Replace(strPublicAppID, "'", "''") & "')"

        RunSQL(strSQL, Me.Name.ToString() & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub Validations()
        booPassValidations = True ' initialize

        ' The checks run in order: client, service, employee. The first failure shows a message
        ' and stops. Service and employee must be picked from their lists, because typed text
        ' alone leaves SelectedIndex at -1, but the client may be typed.
        If cmbCustomerName.Text = "" Then
            booPassValidations = False
            MsgBox("Invalid Client name.", MsgBoxStyle.Information)
            Exit Sub
        End If

        If cmbService.Text = "" OrElse cmbService.SelectedIndex = -1 Then
            booPassValidations = False
            MsgBox("Invalid Service.", MsgBoxStyle.Information)
            Exit Sub
        End If

        If cmbRequestedEmployee.Text = "" OrElse cmbRequestedEmployee.SelectedIndex = -1 Then
            booPassValidations = False
            MsgBox("Invalid Employee name.", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' SEE IF CLIENT IS IN DATABASE. NOT FOUND MEANS THEY ARE NEW AND WE CREATE THEM.

        Dim cmd As SqlCeCommand
        Dim cn As SqlCeConnection
        Dim dr As SqlCeDataReader
        Dim strSQL As String
        Try
            ' With no client item selected, the lookup uses ID 0 rather than an ID kept from an
            ' earlier selection.
            If cmbCustomerName.SelectedIndex = -1 Then intCustomerID = 0
            strSQL = "SELECT ID from CustomersMain where ID=" & intCustomerID
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader
            ' When no row is found, Yes opens the customer dialog and validation still passes; No
            ' fails validation and clears the client text.
            If dr.Read = False Then
                ParseName()
                Dim strQuestion As String = strFirstName & " " & strLastName & " does not exist.  Add as a new customer?"
                Dim response As DialogResult
                response = MessageBox.Show(strQuestion, "", MessageBoxButtons.YesNo)
                If response.Equals(DialogResult.Yes) = True Then
                    CreateCustomer()
                Else
                    booPassValidations = False
                    MsgBox("Please enter/choose another customer name.")
                    cmbCustomerName.Text = ""
                    dr.Close()
                    cn.Close()
                    Exit Sub
                End If
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            ' Any database error fails validation, so nothing is written.
            booPassValidations = False
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString + ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    Private Sub cmbCustomerName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCustomerName.LostFocus
        ' Trimming here means " Ann Lee " reaches ParseName as "Ann Lee", so no empty first part
        ' comes from a leading space.
        cmbCustomerName.Text = Trim(cmbCustomerName.Text)
    End Sub

    Private Sub cmbCustomerName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCustomerName.SelectedIndexChanged
        Try
            ' With no selected item, the cast yields Nothing and reading Value throws. The empty
            ' Catch then leaves intCustomerID at its previous value.
            intCustomerID = CInt(CType(cmbCustomerName.SelectedItem, VDPair).Value)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ParseName()
        ' Splits on every single space. "Ann Marie Lee" gives first "Ann" and last "Marie", "Ann"
        ' gives an empty last name, and "Ann  Lee" gives last "" because of the empty part between
        ' the two spaces.
        Dim split() As String = cmbCustomerName.Text.Split(" ".ToCharArray())
        strFirstName = split(0)
        If split.Length > 1 Then
            strLastName = split(1)
        Else
            strLastName = ""
        End If
    End Sub

    Private Sub CreateCustomer()
        ' Records this form's name in the shared variable, then opens frmCustomersMod modally, so
        ' Validations resumes only after that dialog closes.
        strPublicfrmCustomersModCalledFrom = "frmApptsWaitingListAdd"
        frmCustomersMod.ShowDialog()
    End Sub

    Private Sub cmbRequestedEmployee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRequestedEmployee.SelectedIndexChanged
        Try
            ' Same pattern as the client combo: a failed cast is ignored and the earlier employee
            ' ID is kept.
            intEmployeeID = CInt(CType(cmbRequestedEmployee.SelectedItem, VDPair).Value)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmbService_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbService.SelectedIndexChanged
        Try
            ' Same pattern: a failed cast is ignored and the earlier service ID is kept.
            intServiceID = CInt(CType(cmbService.SelectedItem, VDPair).Value)
        Catch ex As Exception
        End Try
    End Sub

End Class
