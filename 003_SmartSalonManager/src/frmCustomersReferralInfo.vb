''' <summary>
''' Lets the user choose or type a referral name for the customer open in frmCustomersMain and
''' stores it in that customer's ReferredBy column. On load the combo is cleared, Escape is tied to
''' Close, and the list is filled with the distinct ReferredBy values of customers whose AppID
''' contains strPublicAppID. Save rejects blank input, updates the row whose ID is
''' frmCustomersMain.intCustomerID, then closes.
''' </summary>
Public Class frmCustomersReferralInfo
    'The User clicked the Save and Close button.
    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        If cmbReferredBy.Text.Trim = "" Then
            MsgBox("Please choose or enter a referral name.")
            Exit Sub
        End If

        ' Doubling single quotes keeps a name such as O'Brien from ending the SQL string literal
        ' early.
        RunSQL("Update CustomersMain SET ReferredBy='" & cmbReferredBy.Text.Replace("'", "''") & "' where ID=" & frmCustomersMain.intCustomerID, Me.Name.ToString & ":Save")
        Me.Close()
    End Sub

    'The User clicked the Close button.
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    'This form has loaded.
    Private Sub frmCustomersReferralInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ClearFields()
        ' Pressing Escape closes the form without saving.
        Me.CancelButton = Me.btnClose
        PopulateCombos()
    End Sub

    'Clear all fields on this form.
    Private Sub ClearFields()
        cmbReferredBy.Text = ""
    End Sub

    'Populate all combo boxes.
    Private Sub PopulateCombos()
        cmbReferredBy.Items.Clear()
        Dim mySqlCmd As SqlServerCe.SqlCeCommand
        Dim myConn As SqlServerCe.SqlCeConnection = Nothing
        Dim MyDR As SqlServerCe.SqlCeDataReader = Nothing
        Try
            Dim sql_string As String = "SELECT DISTINCT ReferredBy from CustomersMain where AppID LIKE @AppID order by ReferredBy"

            myConn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            myConn.Open()
            mySqlCmd = New SqlServerCe.SqlCeCommand(sql_string, myConn)
            ' Wildcards on both sides make this a substring match, so an app ID of 5 also matches
            ' AppID 15.
            mySqlCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            MyDR = mySqlCmd.ExecuteReader
            Do While MyDR.Read()
                cmbReferredBy.Items.Add(MyDR("ReferredBy"))
            Loop
            MyDR.Close()
            myConn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Runs on success and failure alike, so an exception after Open still releases the
            ' reader and connection.
            If MyDR IsNot Nothing Then MyDR.Close()
            If myConn IsNot Nothing Then myConn.Close()
        End Try

    End Sub

End Class
