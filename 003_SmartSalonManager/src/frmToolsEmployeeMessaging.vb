' Lets the user pick an employee who has a cell phone number and send them a text message through
' the carrier gateway chosen in the SMS settings. Loading the form fills the employee list.
' Choosing an employee caches their ID and phone number in the form's two fields. Sending first
' validates the message and that cached state, then asks for confirmation before handing the
' number, gateway suffix and text to SendSMSMessage.
Imports System.Data.SqlServerCe
Public Class frmToolsEmployeeMessaging

    ''' <summary>
    ''' Stays Nothing until an employee is picked; VB's string "=" treats Nothing as equal to "", so
    ''' ValidateMessage rejects both.
    ''' </summary>
    Dim strSelectedCellPhoneNumber As String
    Dim intEmployeeID As Integer

    Private Sub btnSMSSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSSettings.Click
        frmSettingsTextMessage.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmToolsEmployeeMessaging_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PopulateCombos()
    End Sub

    Private Sub PopulateCombos()
        cmbEmployee.Items.Clear()
        'employee table
        Try
            Dim qstr As String = "select ID, FullName, LastName, CellPhone from EmployeesMain where AppID LIKE @AppID order by LastName"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(qstr, cn)
            ' The wildcards on both sides make LIKE match any AppID that contains the current app
            ' ID anywhere, not only an exact match.
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader
            Do While rdr.Read
                ' Employees with a NULL or empty CellPhone are skipped, so the list only offers
                ' people who can receive a text.
                If IsDBNull(rdr.Item("CellPhone")) = False Then
                    If rdr.Item("CellPhone") <> "" Then
                        ' The employee ID is stored alongside the display name so the selection
                        ' handler can read it back through Value.
                        cmbEmployee.Items.Add(New VDPair(rdr.Item("ID"), rdr.Item("FullName")))
                    End If
                End If
            Loop
            rdr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub cmbEmployee_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEmployee.SelectedIndexChanged
        Try
            ' If the selection is cleared, SelectedItem is Nothing and reading Value throws; the
            ' empty Catch then keeps the previously cached ID and number.
            intEmployeeID = CType(cmbEmployee.SelectedItem, VDPair).Value
            If intEmployeeID > 0 Then
                ' Rereads the number from the database rather than keeping it from PopulateCombos.
                strSelectedCellPhoneNumber = GetCellPhoneNumber(intEmployeeID)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Function GetCellPhoneNumber(ByVal EmployeeID As Integer) As String
        Dim strCellPhoneNumber As String = ""
        Try
            Dim qstr As String = "select ID, CellPhone from EmployeesMain where ID=@ID"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(qstr, cn)
            cmd.Parameters.AddWithValue("@ID", EmployeeID)
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                ' Concatenating onto "" turns a DBNull CellPhone into an empty string instead of
                ' throwing.
                strCellPhoneNumber = "" & rdr.Item("CellPhone")
            End If
            rdr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' Returns "" when no row matches or the query fails.
        Return strCellPhoneNumber
    End Function

    Private Sub btnSendMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendMessage.Click
        If ValidateMessage() = True Then
            Dim msg As String = "Send Test Message to " & cmbEmployee.Text & "?" & vbCrLf
            Dim response As DialogResult
            response = MessageBox.Show(msg, "", MessageBoxButtons.YesNo)
            If response = System.Windows.Forms.DialogResult.Yes Then
                ' The settings section name is built from the app initials, so each app keeps its
                ' own carrier; GetSMSSuffix turns the carrier into its gateway.
                Dim strCarrier As String = GetStringSetting("Settings" & strPublicAppInitials, "SMSCarrier1")
                SendSMSMessage(strSelectedCellPhoneNumber, GetSMSSuffix(strCarrier), txtMessage.Text)
            End If
        End If
    End Sub

    Private Function ValidateMessage() As Boolean
        ' Starts as valid; each failed check sets False and shows its own message.
        ValidateMessage = True
        If txtMessage.Text.Trim = "" Then
            ValidateMessage = False
            MsgBox("Invalid Message.")
        ElseIf cmbEmployee.SelectedIndex = -1 OrElse cmbEmployee.SelectedItem.ToString <> cmbEmployee.Text OrElse strSelectedCellPhoneNumber = "" Then
            ValidateMessage = False
            MsgBox("Invalid Employee or Employee has invalid cell phone number.")
        End If
    End Function

End Class
