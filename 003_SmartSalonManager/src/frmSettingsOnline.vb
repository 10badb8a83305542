Imports System.Data.SqlServerCe

''' <summary>
''' The online booking settings in SettingsOnline, which OnlineTransfer reads when it publishes
''' the salon (customer ID and password, booking switches, messages). The splash creates the row.
''' </summary>
Public Class frmSettingsOnline
    Dim strSQL As String

    ''' <summary>
    ''' Each SettingsOnline column with the control that shows it.
    ''' </summary>
    Private Function SettingControls() As Dictionary(Of String, Control)
        Dim Settings As New Dictionary(Of String, Control)
        Settings("CustomerID") = txtCustomerID
        Settings("CustomerPassword") = txtCustomerPassword
        Settings("EnableOnlineBooking") = chkEnableOnlineBooking
        Settings("EnableOnlineReports") = chkEnableOnlineReports
        Settings("DisableMultiBooking") = chkDisableMultiBooking
        Settings("DisplayUnavailable") = chkDisplayUnavailable
        Settings("NumberOfDaysSchedInAdvance") = numNumberOfDaysSchedInAdvance
        Settings("OnlineFontColor") = txtOnlineFontColor
        Settings("SalonApptWebMsg") = txtSalonApptWebMsg
        For Each strMessage As String In New String() {"CustomerBookingSummaryMessage", "CustomerConfirmationMessage", _
                                                      "CustomerAppointmentsReminderMessage", "SalonBookingSummaryMessage"}
            Settings(strMessage & "Subject") = Me.Controls("txt" & strMessage & "Subject")
            Settings(strMessage & "Body") = Me.Controls("txt" & strMessage & "Body")
        Next
        Return Settings
    End Function

    Private Sub frmSettingsOnline_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = Me.btnClose
        ReadData()
    End Sub

    Private Sub ReadData()
        Try
            strSQL = "SELECT * from SettingsOnline" & strPublicAppInitials
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                For Each Setting As KeyValuePair(Of String, Control) In SettingControls()
                    Dim Value As Object = dr(Setting.Key)
                    If TypeOf Setting.Value Is CheckBox Then
                        CType(Setting.Value, CheckBox).Checked = Not IsDBNull(Value) AndAlso CBool(Value)
                    ElseIf TypeOf Setting.Value Is NumericUpDown Then
                        CType(Setting.Value, NumericUpDown).Value = Math.Min(Math.Max(Val("" & Value), 0), 365)
                    Else
                        Setting.Value.Text = "" & Value
                    End If
                Next
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try
    End Sub

    ''' <summary>
    ''' Like the other settings forms, every row of the table gets the values.
    ''' </summary>
    Private Sub WriteData()
        Try
            Dim Settings As Dictionary(Of String, Control) = SettingControls()
            Dim strSet As New List(Of String)
            For Each strColumn As String In Settings.Keys
                strSet.Add(strColumn & "=@" & strColumn)
            Next
            strSQL = "Update SettingsOnline" & strPublicAppInitials & " SET " & String.Join(", ", strSet)
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            For Each Setting As KeyValuePair(Of String, Control) In Settings
                If TypeOf Setting.Value Is CheckBox Then
                    cmd.Parameters.AddWithValue("@" & Setting.Key, If(CType(Setting.Value, CheckBox).Checked, 1, 0))
                ElseIf (TypeOf Setting.Value Is NumericUpDown) Or Setting.Key = "CustomerID" Then
                    cmd.Parameters.AddWithValue("@" & Setting.Key, CInt(Val(Setting.Value.Text)))
                Else
                    cmd.Parameters.AddWithValue("@" & Setting.Key, Setting.Value.Text)
                End If
            Next
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString + ": " + strPublicProcedureName + ": " + ex.Message + " ")
        End Try
    End Sub

    Private Function Validations() As Boolean
        Validations = True
        If chkEnableOnlineBooking.Checked And Val(txtCustomerID.Text) < 1 Then
            Validations = False
            MsgBox("Invalid Online Customer ID.")
        End If
    End Function

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        If Validations() = True Then
            WriteData()
            Me.Close()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
