' Edits one gift certificate row in the GiftCertsMain table of a SQL Server Compact database and
' keeps the list on frmGiftCertsMain in step. On load the form takes its row ID from
' frmGiftCertsMain in Edit mode and reads that row, or gets an ID from GetMainID in Add mode. It
' then fills the combos and applies security. Saving validates the fields and writes them back
' with a single UPDATE keyed on that ID in both modes. Closing, whether by saving or cancelling,
' removes blank records and reloads the main list.
Imports Smart_Salon_Manager.modDataAccess
Imports Smart_Salon_Manager.modUtils
Imports Smart_Salon_Manager.modPublicVars
Imports System.Data.SqlServerCe
Imports Gravitybox.Schedule.SearchWindow
Imports Gravitybox.Schedule
Imports Smart_Salon_Manager.modUtils2
Public Class frmGiftCertsMod
    ''' <summary>
    ''' Row key shared by ReadData and WriteData; it is set once in Load before either runs.
    ''' </summary>
    Public intGiftCertID As Integer
    ''' <summary>
    ''' Written by Validations and read right after it by the save handler.
    ''' </summary>
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' Used only by WriteData; ReadData and PopulateCombos declare local strSQL variables that hide
    ''' this one.
    ''' </summary>
    Dim strSQL As String

    Private Sub frmGiftCertsMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Refresh the main form
        frmGiftCertsMain.DeleteBlankRecords()
        ' The AppID filter is a substring match, so any AppID containing strPublicAppID is listed,
        ' ordered by LastName.
        frmGiftCertsMain.strSQL = "select ID, GiftCertName from GiftCertsMain where AppID LIKE '%" & strPublicAppID & "%' order by LastName"
        frmGiftCertsMain.FillListBox()
    End Sub

    ''' <summary>
    ''' ClearFields runs first so radWeeks is the default, which ReadData may then override in Edit
    ''' mode.
    ''' </summary>
    Private Sub frmGiftCertsMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set escape key to close form
        Me.CancelButton = btnClose

        ' Clear fields
        Call ClearFields()

        ' Look for a blank GiftCert that this user might have been working on last.  Delete it if found.
        frmGiftCertsMain.DeleteBlankRecords()

        ' Load data
        If frmGiftCertsMain.strButtonClicked = "Edit" Then
            Me.Text = "Edit Gift Cert"
            intGiftCertID = frmGiftCertsMain.intGiftCertID
            If frmGiftCertsMain.strButtonClicked = "Edit" Then
                Call ReadData()
            End If
        Else
            Me.Text = "Add Gift Cert"
            ' Add mode never calls ReadData, so the fields keep the values ClearFields gave them.
            intGiftCertID = GetMainID("GiftCertsMain", "GiftCertName")
        End If

        Call PopulateCombos()
        Call ValidateSecurity()
    End Sub

    ''' <summary>
    ''' The ID is concatenated into the SQL as an integer. Prefixing "" turns DBNull columns into
    ''' empty strings. If no row matches, the cleared fields stay as they are. Errors are logged
    ''' rather than raised, so the form still opens.
    ''' </summary>
    Private Sub ReadData()
        Dim strExpirationType As String = ""

        Try
            Dim strSQL As String
            strSQL = "SELECT * from GiftCertsMain" _
            & " where ID=" & intGiftCertID
            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            ' Create the command object
            Dim cmd As New SqlCeCommand(strSQL, conn)

            '----------------------------------
            ' Read a record
            Dim reader As SqlCeDataReader
            reader = cmd.ExecuteReader()
            Dim strresult As String = ""
            If reader.Read() Then
                txtItemCode.Text = "" & reader.Item("ItemCode")
                txtGiftCertName.Text = "" & reader.Item("GiftCertName")
                cmbCategory.Text = "" & reader.Item("Category")
                cmbExpirationAmount.Text = "" & reader.Item("ExpirationAmount")
                strExpirationType = "" & reader.Item("ExpirationType")
                ' Val reads the leading number, so a stored "25" becomes 25 before FormatNumber2
                ' formats it.
                txtDollarAmount.Text = FormatNumber2(Val("" & reader.Item("DollarAmount")))
                txtPrice.Text = FormatNumber2(Val("" & reader.Item("Price")))
                txtComments.Text = "" & reader.Item("Comments")
            End If
            '----------------------------------
            reader.Close()
            conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        ' Any other value, including empty, leaves whichever radio was already checked, which is
        ' radWeeks after ClearFields.
        If strExpirationType = "Weeks" Then
            radWeeks.Checked = True
        ElseIf strExpirationType = "Months" Then
            radMonths.Checked = True
        ElseIf strExpirationType = "Years" Then
            radYears.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Only the first failing check shows a message: item code is tested before name, and
    ''' whitespace-only text counts as empty.
    ''' </summary>
    Private Sub Validations()
        booPassValidations = True

        If Trim(txtItemCode.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Item Code.", MsgBoxStyle.Information)
        ElseIf Trim(txtGiftCertName.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Item Name.", MsgBoxStyle.Information)
        Else

        End If
    End Sub

    ''' <summary>
    ''' The text fields have single quotes doubled so that a name like O'Neil stays inside its SQL
    ''' literal. The numeric fields go through Val, which stops at the first non-numeric character.
    ''' </summary>
    Private Sub WriteData()
        Dim strExpirationType As String = ""
        If radWeeks.Checked = True Then
            strExpirationType = "Weeks"
        ElseIf radMonths.Checked = True Then
            strExpirationType = "Months"
        ElseIf radYears.Checked = True Then
            strExpirationType = "Years"
        End If

        strSQL = "Update GiftCertsMain SET "
        strSQL = strSQL & "ItemCode='" & Replace(txtItemCode.Text, "'", "''") & "', "
        strSQL = strSQL & "GiftCertName='" & Replace(txtGiftCertName.Text, "'", "''") & "', "
        strSQL = strSQL & "Category='" & Replace(cmbCategory.Text, "'", "''") & "', "
        ' Val("abc") gives 0 and Val("1,000") gives 1, so unexpected input is saved as a number
        ' rather than rejected.
        strSQL = strSQL & "ExpirationAmount=" & Val(cmbExpirationAmount.Text) & ", "
        ' If no radio is checked, an empty ExpirationType is written.
        strSQL = strSQL & "ExpirationType='" & strExpirationType & "', "
        strSQL = strSQL & "DollarAmount=" & Val(txtDollarAmount.Text) & ", "
        strSQL = strSQL & "Price=" & Val(txtPrice.Text) & ", "
        strSQL = strSQL & "Comments='" & Replace(txtComments.Text, "'", "''") & "' "
        strSQL = strSQL & "where ID=" & intGiftCertID

        ' The form and method name are passed as context for RunSQL.
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub

    Private Sub ClearFields()
        txtGiftCertName.Text = ""
        txtItemCode.Text = ""
        cmbCategory.Text = ""
        cmbExpirationAmount.Text = ""
        ' radWeeks is the default expiration unit.
        radWeeks.Checked = True
        txtDollarAmount.Text = ""
        txtPrice.Text = ""
        txtComments.Text = ""
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Call Validations()
        If booPassValidations = True Then
            Call WriteData()
            ' Me.Close then raises FormClosing, which refreshes the main list a second time with
            ' the AppID filter.
            ClearFields()
            '----------------------------------------------
            frmGiftCertsMain.FillListBox()
            Me.Close()
            '----------------------------------------------
        End If
    End Sub

    ''' <summary>
    ''' Categories come from distinct values already saved in GiftCertsMain, so a new category typed
    ''' into the box appears in the list only after it has been saved once. Load failures are logged
    ''' and leave the list empty.
    ''' </summary>
    Private Sub PopulateCombos()

        'Category
        cmbCategory.Items.Clear()
        Try
            Dim strSQL As String
            strSQL = "SELECT DISTINCT Category from GiftCertsMain order by Category"

            Dim conn As New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            ' Create the command object
            Dim cmd As New SqlCeCommand(strSQL, conn)

            '----------------------------------
            ' Read the records
            Dim reader As SqlCeDataReader
            reader = cmd.ExecuteReader()
            Dim strresult As String = ""
            While reader.Read()
                cmbCategory.Items.Add(reader.Item("Category"))
            End While
            '----------------------------------
            reader.Close()
            conn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name()
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Expiration Length
        cmbExpirationAmount.Items.Clear()
        ' The expiration amount choices are 1 to 12, and the unit comes from the radio buttons.
        For intCount As Integer = 1 To 12
            cmbExpirationAmount.Items.Add(intCount)
        Next
    End Sub

    ''' <summary>
    ''' When login validation is off, the save button keeps its designer state. Otherwise
    ''' SecurityModifyCheck sets booPublicSecurityAllowModify, and that flag decides whether saving
    ''' is allowed.
    ''' </summary>
    Private Sub ValidateSecurity()
        If booPublicValidateLogin = False Then
            'Give full access
        Else
            Call modUtils2.SecurityModifyCheck("GiftCerts")
            If booPublicSecurityAllowModify = True Then
                ' SecurityLevel = 2: Allow to save and delete
                btnSaveAndClose.Enabled = True
            Else
                ' SecurityLevel = 1: Do not allow to save or delete
                btnSaveAndClose.Enabled = False
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrice.LostFocus
        ' This normalizes what the user typed when they leave the box. For example, "5" becomes
        ' FormatNumber2(5), and text with no leading number becomes FormatNumber2(0).
        txtPrice.Text = FormatNumber2(Val(txtPrice.Text))
    End Sub

    Private Sub txtPrice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrice.TextChanged

    End Sub

    Private Sub txtDollarAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDollarAmount.LostFocus
        ' This uses the same normalization as txtPrice, so the stored value and the displayed
        ' value match what Val will read on save.
        txtDollarAmount.Text = FormatNumber2(Val(txtDollarAmount.Text))
    End Sub

    Private Sub txtDollarAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDollarAmount.TextChanged

    End Sub

End Class
