Imports System.Data.SqlServerCe

''' <summary>
''' Form for viewing and changing the application's login security settings, stored in a single
''' Settings table whose name ends with strPublicAppInitials. On load it clears the password boxes,
''' then ReadData decrypts the stored login flag and admin password into the checkbox and both
''' password boxes. Saving runs PassValidations, then WriteData, which builds an UPDATE from the
''' current controls. strSQL is shared by the read and the write, and strReadValidateLogin keeps the
''' still-encrypted flag read at load time.
''' </summary>
Public Class frmSettingsSecurity

    Dim strSQL As String
    ''' <summary>
    ''' Raw ValidateLogin value from the last read, kept encrypted; the "" &amp; prefix turns a null
    ''' column into an empty string.
    ''' </summary>
    Dim strReadValidateLogin As String
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    Private Sub frmSettingsSecurity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ClearFields()
        Label1.Text = "The application will need to be restarted in order to apply any security changes."

        'DATA HANDLING
        ReadData()
    End Sub

#Region "Data Handling"
    ''' <summary>
    ''' Only the first row returned is used; if the table is empty the controls keep the values
    ''' ClearFields gave them.
    ''' </summary>
    Private Sub ReadData()
        btnSaveAndClose.Enabled = True
        Try
            strSQL = "SELECT * from Settings" & strPublicAppInitials
            Using cn As New SqlCeConnection(strPublicConnectionString)

            cn.Open()
            Dim sq As New SqlCeCommand(strSQL, cn)
            Using myReader As SqlCeDataReader = sq.ExecuteReader

            If myReader.Read Then
                ' The checkbox is only ever set to checked here, and that change fires
                ' chkUseSecurity_CheckedChanged, which enables the login fields.
                If Dcrypt(myReader("ValidateLogin")) = "validateloginyes" Then
                    chkUseSecurity.CheckState = CheckState.Checked
                End If
                txtAdminPassword.Text = Dcrypt(myReader("AdminPassword"))
                ' Filling the confirmation box with the same text lets PassValidations succeed
                ' when the password is left unchanged.
                txtAdminPassword2.Text = txtAdminPassword.Text
                'store these values for later testing when we write the data
                strReadValidateLogin = "" & myReader("ValidateLogin")
            End If

            End Using
            End Using
        Catch ex As Exception
            ' After a failed read the save button stays disabled, so values that were never loaded
            ' cannot be written back.
            btnSaveAndClose.Enabled = False
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

#End Region


#Region "General Event Code"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enables or disables every login-related box and label together, following the checkbox.
    ''' </summary>
    Private Sub chkUseSecurity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseSecurity.CheckedChanged
        If chkUseSecurity.CheckState = CheckState.Checked Then
            txtAdminPassword.Enabled = True
            txtAdminPassword2.Enabled = True
            lblPassword.Enabled = True
            lblPassword2.Enabled = True
            txtAdminLoginID.Enabled = True
            lblLoginID.Enabled = True
        Else
            txtAdminPassword.Enabled = False
            txtAdminPassword2.Enabled = False
            lblPassword.Enabled = False
            lblPassword2.Enabled = False
            txtAdminLoginID.Enabled = False
            lblLoginID.Enabled = False
        End If
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        ' If validation fails the form stays open, so the user can correct the entries.
        If PassValidations() Then
            WriteData()
            Me.Close()
        End If
    End Sub

#End Region

#Region "Validations"
    ''' <summary>
    ''' The two password boxes are the only thing compared, so two empty boxes pass.
    ''' </summary>
    Private Function PassValidations() As Boolean
        Dim blnAllClear As Boolean = True

        If txtAdminPassword.Text <> txtAdminPassword2.Text Then
            blnAllClear = False
            MsgBox("Passwords must match.")
        Else
            'no validation needed
        End If

        Return blnAllClear
    End Function

#End Region

#Region "Data Writing"

    Private Sub WriteData()

        Dim strPasswordLastUpdated As Date = DateTime.Now
        Dim strAdminPassword As String
        Dim strchkUseSecurity As String

        ' The flag is stored as the encrypted form of one of two fixed literals, the same ones
        ' ReadData compares against after decrypting.
        If chkUseSecurity.Checked Then
            If strReadValidateLogin <> Ncrypt("validateloginyes") Then
            End If
            strchkUseSecurity = "" & Ncrypt("validateloginyes")
        Else
            If strReadValidateLogin <> Ncrypt("validateloginno") Then
            End If
            strchkUseSecurity = "" & Ncrypt("validateloginno")
        End If


        If Trim(txtAdminPassword.Text) <> "" Then
            strAdminPassword = "" & Ncrypt(Trim(txtAdminPassword.Text))
            strPasswordLastUpdated = DateTime.Now
        End If

        'this is an admin only setting
        strSQL = "Update Settings" & strPublicAppInitials & " SET "
        ' Single quotes are doubled so each value stays inside its SQL string literal; the
        ' statement has no WHERE clause, so it updates every row.
        strSQL = strSQL & "ValidateLogin='" & Replace(strchkUseSecurity, "'", "''") & "',"
        strSQL = strSQL & "AdminPassword='" & Replace(Ncrypt(txtAdminPassword.Text), "'", "''") & "',"
        ' The invariant-culture pattern keeps the timestamp's text the same whatever the machine's
        ' regional settings are.
        strSQL = strSQL & "AdminPasswordLastUpdated='" & strPasswordLastUpdated.ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "'"
        ' The form and method name are passed as the label RunSQL receives with the statement.
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

    End Sub

#End Region

    Private Sub ClearFields()
        txtAdminPassword.Text = ""
        txtAdminPassword2.Text = ""

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dim strProgramPath As String
        strProgramPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' The help PDF is expected in the same folder as the running executable.
        RunExternalProgram(strProgramPath & "\sssecuritysettings.pdf")
    End Sub

End Class
