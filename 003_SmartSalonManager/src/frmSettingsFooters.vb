' Edits one footer text, for either payment receipts or returns, chosen by the shared
' strPublicFooterType, which must be set before the form opens. On load it sets the captions, then
' reads the first row of the Settings table and shows the matching footer column. Saving writes
' the edited text back with an UPDATE that has no WHERE clause, so every settings row gets it. Any
' other footer type loads and saves nothing.
Imports System.Data.SqlServerCe

Public Class frmSettingsFooters
    'declaration
    Private strSQL As String
    Private cn As SqlCeConnection
    Private cmd As SqlCeCommand
    Private dr As SqlCeDataReader
    Private cb As SqlCeCommandBuilder

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        'get the current routine name
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        'escape quotes in the text
        Dim strFooter = Replace(txtFooter.Text, "'", "''")

        'make sure type
        If strPublicFooterType = "pay receipt" Then
            strSQL = "Update Settings" & strPublicAppInitials & " SET PaymentReceiptFooter='" & strFooter & "'"
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        ElseIf strPublicFooterType = "return" Then
            strSQL = "Update Settings" & strPublicAppInitials & " SET ReturnFooter='" & strFooter & "'"
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        End If
        ' The form closes even when the footer type matched neither branch and nothing was saved.
        Me.Close()
    End Sub

    Private Sub frmSettingsFooters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'set button
        Me.CancelButton = btnClose

        'setup windows title
        SetupCaption()

        'read data
        ReadData()
    End Sub

    Private Sub SetupCaption()
        'set caption of window
        If strPublicFooterType = "pay receipt" Then
            ' Only the receipt caption comes from frmSettingsMain.strFooterType; the return
            ' caption is fixed text.
            Me.Text = frmSettingsMain.strFooterType & " Footer"
            lblFooter.Text = frmSettingsMain.strFooterType & " Footer"
        ElseIf strPublicFooterType = "return" Then
            Me.Text = "ReturnFooter"
            lblFooter.Text = "Return Footer"
        End If
    End Sub

    Private Sub ReadData()
        'declarations
        Dim cn As SqlCeConnection = Nothing
        Dim cmd As SqlCeCommand
        Dim dr As SqlCeDataReader = Nothing

        Try
            'create sql statement
            strSQL = "SELECT ID, PaymentReceiptFooter, ReturnFooter from Settings" & strPublicAppInitials

            'open connection
            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            'read data into boxes
            If dr.Read Then
                If strPublicFooterType = "pay receipt" Then
                    ' Concatenating with "" turns a DBNull column into an empty string.
                    txtFooter.Text = "" & dr("PaymentReceiptFooter")
                ElseIf strPublicFooterType = "return" Then
                    txtFooter.Text = "" & dr("ReturnFooter")
                End If

            End If

        Catch ex As Exception
            ' Errors are only logged, so the form still opens with whatever the box held.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            'clean up
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try
    End Sub
End Class
