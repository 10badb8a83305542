' Edits two free-text receipt settings held in the settings table whose name is "Settings" plus
' the shared app-initials suffix. Loading the form reads the first row into two text boxes. Save
' and Close runs PassValidations, then WriteData sends an UPDATE through the shared RunSQL helper,
' then the form closes. Connection string, table suffix and the procedure name used in error logs
' all come from shared globals.
Imports System.Data.SqlServerCe

Public Class frmSettingsAdditionalPayReceiptFields
    Dim strSQL As String
    Private cn As SqlCeConnection
    Private cmd As SqlCeCommand
    Private dr As SqlCeDataReader
    Private cb As SqlCeCommandBuilder

    Private Sub frmSettingsAdditionalPayReceiptFields_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Makes Esc (or the form's cancel action) trigger the Close button, which discards edits.
        CancelButton = btnClose
        ReadData()
    End Sub

    Private Sub ReadData()
        Try
            strSQL = "SELECT ID, AdditionalPaymentReceiptField1, AdditionalPaymentReceiptField2 from Settings" & strPublicAppInitials
            Dim cmd As SqlCeCommand
            Using cn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            Using dr As SqlCeDataReader = cmd.ExecuteReader()
            ' Only the first row is used; an empty table leaves both boxes blank and raises no
            ' error.
            If dr.Read() Then
                ' Concatenating with "" turns a NULL column into an empty string instead of
                ' throwing on the conversion.
                txtAdditionalPaymentReceiptField1.Text = "" & dr("AdditionalPaymentReceiptField1")
                txtAdditionalPaymentReceiptField2.Text = "" & dr("AdditionalPaymentReceiptField2")
            End If
            dr.Close()
            End Using
            cn.Close()
            End Using
        Catch ex As Exception
            ' Errors are logged, not shown, so the form still opens with whatever text was already
            ' in the boxes.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(sender As Object, e As EventArgs) Handles btnSaveAndClose.Click
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        If PassValidations() Then
            WriteData()
            Me.Close()
        End If
    End Sub

    Private Sub WriteData()
        ' Apostrophes are removed from the user's text, and the box is updated too, so the value
        ' can sit inside the quoted SQL literals below.
        txtAdditionalPaymentReceiptField1.Text = Replace(txtAdditionalPaymentReceiptField1.Text, "'", "")
        txtAdditionalPaymentReceiptField2.Text = Replace(txtAdditionalPaymentReceiptField2.Text, "'", "")
        ' With no WHERE clause, every row of the settings table gets the same two values.
        strSQL = "Update Settings" & strPublicAppInitials & " SET "
        strSQL = strSQL & "AdditionalPaymentReceiptField1='" & txtAdditionalPaymentReceiptField1.Text & "',"
        strSQL = strSQL & "AdditionalPaymentReceiptField2='" & txtAdditionalPaymentReceiptField2.Text & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Function PassValidations() As Boolean
        ' Always passes, so Save and Close always writes and closes.
        Return True
    End Function

End Class
