Imports System.Data.SqlServerCe
''' <summary>
''' Adds one employee who is included in this app's appointment book, for when the book is opened
''' with no such employee.
''' </summary>
Public Class frmApptsEmployeeQuickAdd
    Private intEmployeeID As Integer
    Private booPassValidations As Boolean
    Private booSaved As Boolean

    Private Sub frmApptsEmployeeQuickAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        txtFirstName.Text = ""
        txtLastName.Text = ""
        booSaved = False
        intEmployeeID = CInt(GetMainID("EmployeesMain", "FullName"))
    End Sub

    Private Sub frmApptsEmployeeQuickAdd_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not booSaved Then
            ' Drops the unsaved placeholder row from GetMainID.
            RunSQL("DELETE FROM EmployeesMain where ID=" & intEmployeeID, Me.Name.ToString & ":FormClosing")
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        booPassValidations = True
        If txtFirstName.Text.Trim = "" Then
            booPassValidations = False
            MsgBox("Invalid First Name.")
        End If
        If booPassValidations Then
            WriteData()
            Me.Close()
        End If
    End Sub

    Private Sub WriteData()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("Update EmployeesMain SET FirstName=@FirstName, LastName=@LastName, FullName=@FullName, " & _
                "IncludeInApptNotebook" & strPublicAppInitials & "=1, AppID=@AppID where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@FirstName", txtFirstName.Text.Trim)
            cmd.Parameters.AddWithValue("@LastName", txtLastName.Text.Trim)
            cmd.Parameters.AddWithValue("@FullName", (txtFirstName.Text.Trim & " " & txtLastName.Text.Trim).Trim)
            cmd.Parameters.AddWithValue("@AppID", "" & WriteAppID("EmployeesMain", intEmployeeID))
            cmd.Parameters.AddWithValue("@ID", intEmployeeID)
            cmd.ExecuteNonQuery()
            cn.Close()
            booSaved = True
        Catch ex As Exception
            LogError(Me.Name.ToString & ": WriteData: " & ex.Message & " ")
        End Try
        PauseTime(0)
        UpdateEmployeeSortOrder()
    End Sub
End Class
