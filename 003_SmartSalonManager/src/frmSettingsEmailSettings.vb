' Edits the outgoing email settings stored in the SettingsMain table of a SQL Server Compact
' database. On load the form blanks its text boxes and fills them from the first row read. Save
' and Close requires all four fields to be non-blank, then writes them back and closes. Both the
' read and the write build their statement in the shared strSQL field.
Imports System.Data.SqlServerCe
Public Class frmSettingsEmailSettings
    Dim strSQL As String


    Private Sub frmSettingsEmailSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets the Esc key trigger the Close button.
        Me.CancelButton = Me.btnClose

        ClearFields()
        ReadData()

        
    End Sub

    Private Sub ReadData()
        Dim dsr As SqlCeDataReader = Nothing
        Dim dscmd As SqlCeCommand = Nothing
        Dim cn As SqlCeConnection = Nothing
        Try
            strSQL = "SELECT * from SettingsMain"
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            dscmd = New SqlCeCommand(strSQL, cn)


            dsr = dscmd.ExecuteReader

            If dsr.Read Then

                ' Concatenating with "" turns a DBNull column into an empty string before it
                ' reaches Text.
                Me.txtEmail.Text = "" & dsr.Item("EmailAddress")

                Me.txtEmailPassword.Text = "" & dsr.Item("EmailPassword")


                txtSMTP.Text = "" & dsr.Item("SMTPHost")

                txtEmailUserName.Text = "" & dsr.Item("EmailUserName")

            End If

            dsr.Close()
            cn.Close()

        Catch ex As Exception
            ' The error is logged with the form and method name and not rethrown, so the form
            ' still opens with whatever fields were filled.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name

            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        Finally
            ' Disposes whichever objects were created, even when opening or reading failed
            ' partway.
            If dsr IsNot Nothing Then dsr.Dispose()
            If dscmd IsNot Nothing Then dscmd.Dispose()
            If cn IsNot Nothing Then cn.Dispose()
        End Try
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        ' On failed validation the form stays open so the user can correct the field.
        If Validations() = True Then
            WriteData()
            Me.Close()
        End If


    End Sub

    Private Sub ClearFields()
        txtEmail.Text = ""
        txtSMTP.Text = ""
        txtEmailPassword.Text = ""
    End Sub

    Private Sub WriteData()
        ' With no WHERE clause, every row of SettingsMain receives these values.
        strSQL = "Update SettingsMain SET "
        ' Doubling single quotes keeps them inside the literal, e.g. O'Neil becomes O''Neil.
        strSQL = strSQL + "EmailAddress='" + txtEmail.Text.Replace("'", "''") + "', "
        strSQL = strSQL + "SMTPHost='" + txtSMTP.Text.Replace("'", "''") + "', "
        strSQL = strSQL + "EmailPassword='" + txtEmailPassword.Text.Replace("'", "''") + "', "
        strSQL = strSQL + "EmailUserName='" + txtEmailUserName.Text.Replace("'", "''") + "' "
        RunSQL(strSQL, Me.Name.ToString + ":" + System.Reflection.MethodInfo.GetCurrentMethod().Name)
    End Sub

    Private Function Validations() As Boolean
        Validations = True
        ' Checks stop at the first blank field, so each click shows at most one message; trimming
        ' applies only to the check, not to the saved text.
        If txtEmail.Text.Trim = "" Then
            Validations = False
            MsgBox("Invalid Email Address.")
        ElseIf txtEmailPassword.Text.Trim = "" Then
            Validations = False
            MsgBox("Invalid Email Password.")
        ElseIf txtSMTP.Text.Trim = "" Then
            Validations = False
            MsgBox("Invalid Outgoing email server.")
        ElseIf txtEmailUserName.Text.Trim = "" Then
            Validations = False
            MsgBox("Invalid email username.")
        Else

        End If
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
