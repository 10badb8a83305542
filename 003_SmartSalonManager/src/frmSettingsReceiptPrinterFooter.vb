' Lets the user view and edit three receipt footer lines stored in the Settings table, whose name
' is suffixed with strPublicAppInitials. On load the text boxes are cleared and then filled from
' the first row read. Save and Close writes all three boxes back with one UPDATE through RunSQL;
' Close or Escape discards edits. Read errors are logged, not shown.
Imports System.Data.SqlServerCe
Public Class frmSettingsReceiptPrinterFooter

    Private strSQL As String
    Private strReadValidateLogin As String

    Private Sub frmSettingsReceiptPrinterFooter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Escape triggers btnClose, so it closes without saving.
        Me.CancelButton = btnClose
        ' Clearing first leaves the boxes empty if the table has no row or the read fails.
        ClearFields()
        ReadData()
    End Sub
    Private Sub ReadData()

        Try
            strSQL = "SELECT * from Settings" & strPublicAppInitials
            Using dbConnection As New SqlCeConnection(strPublicConnectionString)
            dbConnection.Open()
            Dim myCommand As SqlCeCommand = New SqlCeCommand(strSQL, dbConnection)
            Using myReader As SqlCeDataReader = myCommand.ExecuteReader()
            If myReader.Read Then
                ' Concatenating with "" turns a DBNull column into an empty string instead of
                ' throwing.
                txtReceiptFooterLine1.Text = "" & myReader("ReceiptFooterLine1")
                txtReceiptFooterLine2.Text = "" & myReader("ReceiptFooterLine2")
                txtReceiptFooterLine3.Text = "" & myReader("ReceiptFooterLine3")
            End If
            myReader.Close()
            End Using
            dbConnection.Close()
            End Using
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString() & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        If PassValidations() = True Then
            WriteData()
            Me.Close()
        End If
    End Sub
    Private Function PassValidations() As Boolean
        Return True
    End Function
    Private Sub WriteData()
        ' With no WHERE clause, the UPDATE sets the footer on every row of the table.
        strSQL = "Update Settings" & strPublicAppInitials & " SET "
        ' Doubling single quotes turns Don't into 'Don''t', so the quote doesn't end the SQL
        ' literal.
        strSQL = strSQL & "ReceiptFooterLine1='" & txtReceiptFooterLine1.Text.Replace("'", "''") & "',"
        strSQL = strSQL & "ReceiptFooterLine2='" & txtReceiptFooterLine2.Text.Replace("'", "''") & "',"
        strSQL = strSQL & "ReceiptFooterLine3='" & txtReceiptFooterLine3.Text.Replace("'", "''") & "'"

        Call RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub
    Private Sub ClearFields()
        txtReceiptFooterLine1.Text = ""
        txtReceiptFooterLine2.Text = ""
        txtReceiptFooterLine3.Text = ""
    End Sub


End Class
