''' <summary>
''' Loyalty-point settings form: on load it zeroes the award and redemption boxes, then fills them
''' from the first row of the app's Settings table through a SQL Server CE reader. Leaving either
''' box turns its text into a non-negative whole number. Save and Close builds an UPDATE string from
''' both boxes, runs it through RunSQL and closes the form, while Close alone discards edits.
''' </summary>
Public Class frmToolsLoyaltyPoints

    'Private variables for Class
    Private strSQL As String
    Private booPassValidations As Boolean

#Region "Button Click Events"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

#End Region

    Private Sub frmToolsLoyaltyPoints_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pressing Esc triggers btnClose, so it also closes without saving.
        Me.CancelButton = btnClose
        ' Zeroing first means both boxes still show 0 when the table has no row or the read fails.
        ClearFields()
        ReadData()
    End Sub

    Private Sub txtAward_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAward.LostFocus
        ' Val reads only the leading number, so "12.6abc" becomes 12.6 and rounds to 13.
        ' Math.Round uses banker's rounding, so 2.5 gives 2.
        txtAward.Text = CStr(Math.Round(Val(txtAward.Text), 0))

        ' A negative entry such as "-3" is clamped to 0.
        If Val(txtAward.Text) < 0 Then
            txtAward.Text = CStr(0)
        End If

        txtAward.Text = CStr(FormatNumber2(CDbl(txtAward.Text)))
    End Sub

    Private Sub txtRedemption_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRedemption.LostFocus
        txtRedemption.Text = CStr(Math.Round(Val(txtRedemption.Text), 0))

        If Val(txtRedemption.Text) < 0 Then
            txtRedemption.Text = CStr(0)
        End If

        txtRedemption.Text = CStr(FormatNumber2(CDbl(txtRedemption.Text)))
    End Sub

    Private Sub ClearFields()
        txtAward.Text = CStr(0)
        txtRedemption.Text = CStr(0)
    End Sub

    Private Sub ReadData()
        ' Stored in the shared variable so the Catch block can log which procedure failed.
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        Dim cnnSQL As System.Data.SqlServerCe.SqlCeConnection = Nothing
        Dim drSQL As System.Data.SqlServerCe.SqlCeDataReader = Nothing
        Try
            Dim cmdSQL As System.Data.SqlServerCe.SqlCeCommand
            Dim strQuery As String

            strQuery = "SELECT ID, AwardPoint, RedemptionPoint from Settings" & strPublicAppInitials

            cnnSQL = New System.Data.SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cnnSQL.Open()

            cmdSQL = New System.Data.SqlServerCe.SqlCeCommand(strQuery, cnnSQL)
            drSQL = cmdSQL.ExecuteReader()
            ' Only the first row is used, and a DBNull column shows as "0".
            If drSQL.Read = True Then
                If Not IsDBNull(drSQL("AwardPoint")) Then
                    txtAward.Text = "" & drSQL("AwardPoint")
                Else
                    txtAward.Text = CStr(Math.Round(CDec(0), 0))
                End If

                If Not IsDBNull(drSQL("RedemptionPoint")) Then
                    txtRedemption.Text = "" & drSQL("RedemptionPoint")
                Else
                    txtRedemption.Text = CStr(Math.Round(CDec(0), 0))
                End If
            End If
            drSQL.Close()

            cnnSQL.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & _
                        ex.Message & " ")
        Finally
            ' These run whether or not an exception occurred.
            If drSQL IsNot Nothing Then drSQL.Close()
            If cnnSQL IsNot Nothing Then cnnSQL.Close()
        End Try
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        ' The form closes even if the update fails.
        WriteData()
        Me.Close()
    End Sub

    Private Sub WriteData()

        ' With no WHERE clause, the UPDATE sets these columns on every row of the table.
        strSQL = "Update Settings" & strPublicAppInitials & " SET "
        ' Str always writes a period as the decimal separator, whatever the locale.
        strSQL = strSQL & "AwardPoint=" & Str(Val(txtAward.Text)) & ", "
        strSQL = strSQL & "RedemptionPoint=" & Str(Val(txtRedemption.Text)) & " "

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

    End Sub

    Private Sub txtAward_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAward.TextChanged

    End Sub

    Private Sub txtRedemption_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRedemption.TextChanged

    End Sub
End Class
