''' <summary>
''' Shows the name and notes of the reminder that owns the item whose ID is in
''' frmMain.intRemindersItemID, and lets the user dismiss that item. On load, ReadData first finds
''' the item's parent ID with GetReminderMainID, then reads that parent row from RemindersMain. The
''' dismiss button updates the item row in RemindersItems. Every method rebuilds the shared strSQL
''' before using it, and table names take the strPublicAppInitials prefix. Read errors are logged
''' rather than raised.
''' </summary>
Public Class frmToolsReminderPopup

    Dim strSQL As String

    Private Sub frmToolsReminderPopup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadData()
    End Sub

    Private Sub ReadData()
        Try
            ' When no item row matches or the lookup fails, objMainID is 0, and the text boxes
            ' keep their design-time text unless a row with that ID exists.
            Dim objMainID As Object = GetReminderMainID(frmMain.intRemindersItemID)
            strSQL = "select ID, ReminderName, ReminderNotes from " & strPublicAppInitials & "RemindersMain where ID=@ID"
            Dim cmdRead1 As SqlServerCe.SqlCeCommand
            Dim cn1 As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn1.Open()
            cmdRead1 = New SqlServerCe.SqlCeCommand(strSQL, cn1)
            cmdRead1.Parameters.AddWithValue("@ID", objMainID)
            Dim rdRead1 As SqlServerCe.SqlCeDataReader = cmdRead1.ExecuteReader()
            If rdRead1.Read Then
                ' Concatenating with an empty string turns a DBNull column into "" instead of
                ' throwing.
                txtName.Text = "" & rdRead1.Item("ReminderName")
                txtNotes.Text = "" & rdRead1.Item("ReminderNotes")
            End If
            rdRead1.Close()
            cn1.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Function GetReminderMainID(ByVal RemindersItemsID As Integer)
        ' The result is 0 when nothing is read, otherwise the ID as a string, for example "7",
        ' which the caller passes on as the parameter value.
        Dim intResult As Object = 0
        Try

            strSQL = "select RemindersMainID from " & strPublicAppInitials & "RemindersItems where ID=@ID"
            Dim cmdRead1 As SqlServerCe.SqlCeCommand
            Dim cn1 As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn1.Open()
            cmdRead1 = New SqlServerCe.SqlCeCommand(strSQL, cn1)
            cmdRead1.Parameters.AddWithValue("@ID", RemindersItemsID)
            Dim rdRead1 As SqlServerCe.SqlCeDataReader = cmdRead1.ExecuteReader()
            If rdRead1.Read Then
                intResult = "" & rdRead1.Item("RemindersMainID")
            End If
            rdRead1.Close()
            cn1.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Return intResult
    End Function

    Private Sub btnDismiss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDismiss.Click
        strSQL = "Update " & strPublicAppInitials & "RemindersItems SET "
        ' Only this item is marked dismissed, not its parent reminder in RemindersMain.
        strSQL = strSQL & "Dismissed=1 where ID=" & frmMain.intRemindersItemID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod.Name)

    End Sub
End Class
