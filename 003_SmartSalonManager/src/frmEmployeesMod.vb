Imports System.Data.SqlServerCe
''' <summary>
''' Adds or edits one EmployeesMain row. The mode and ID come from frmEmployeesMain; the payroll,
''' notes, service exclusion and picture dialogs read and write the public values held here.
''' </summary>
Public Class frmEmployeesMod
    Public intEmployeeID As Integer
    Public booAllowModify As Boolean = True
    Public strNoteType As String
    Public strDepartment As String
    Public strSocialSecurityNumber As String
    Public dblOvertimePay As Double
    Public dblRegularPay As Double
    Public strPIN As String
    Public strImageName As String
    Dim booPassValidations As Boolean
    Dim strSQL As String
    Private ReadOnly strDays() As String = {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}

    Private Sub frmEmployeesMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ClearFields()
        PopulateTimeCombos()
        If frmEmployeesMain.strButtonClicked = "Edit" Then
            Me.Text = "Edit Employee"
            intEmployeeID = frmEmployeesMain.intEmployeeID
            ReadData()
        Else
            Me.Text = "Add Employee"
            ' WriteData updates this placeholder row. The notes and exclusion dialogs key on
            ' frmEmployeesMain.intEmployeeID, so the new ID is handed there too.
            intEmployeeID = CInt(GetMainID("EmployeesMain", "FullName"))
            frmEmployeesMain.intEmployeeID = intEmployeeID
            chkIncludeInApptNotebook.Checked = True
        End If
        booAllowModify = True
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            SecurityModifyCheck("Employees")
            booAllowModify = booPublicSecurityAllowModify
        End If
        btnSaveAndClose.Enabled = booAllowModify
    End Sub

    Private Sub frmEmployeesMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Removes an unsaved placeholder row and refills the list.
        frmEmployeesMain.DeleteBlankRecords()
    End Sub

    Private Sub ClearFields()
        For Each ctl As Control In Me.Controls
            If TypeOf ctl Is TextBox Or TypeOf ctl Is ComboBox Then ctl.Text = ""
            If TypeOf ctl Is CheckBox Then CType(ctl, CheckBox).Checked = False
        Next
        picImage.Image = Nothing
        strImageName = ""
        strDepartment = ""
        strSocialSecurityNumber = ""
        strPIN = ""
        dblOvertimePay = 0
        dblRegularPay = 0
    End Sub

    Private Sub PopulateTimeCombos()
        For Each strDay As String In strDays
            Dim cmbStart As ComboBox = Me.Controls("cmb" & strDay & "StartTime")
            Dim cmbEnd As ComboBox = Me.Controls("cmb" & strDay & "EndTime")
            cmbStart.Items.Clear()
            cmbEnd.Items.Clear()
            For intMinutes As Integer = 0 To 24 * 60 - 15 Step 15
                Dim strTime As String = Date.Today.AddMinutes(intMinutes).ToString("h:mm tt")
                cmbStart.Items.Add(strTime)
                cmbEnd.Items.Add(strTime)
            Next
        Next
    End Sub

    Private Function IsTrue(ByVal Value As Object) As Boolean
        If IsDBNull(Value) OrElse Value Is Nothing Then Return False
        Return CBool(Value)
    End Function

    Private Sub ReadData()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("SELECT * from EmployeesMain where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@ID", intEmployeeID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                txtFirstName.Text = "" & dr("FirstName")
                txtMiddleInitial.Text = "" & dr("MiddleInitial")
                txtLastName.Text = "" & dr("LastName")
                txtAddress.Text = "" & dr("Address")
                txtCity.Text = "" & dr("City")
                txtState.Text = "" & dr("State")
                txtPostalCode.Text = "" & dr("PostalCode")
                txtHomePhone.Text = "" & dr("HomePhone")
                txtCellPhone.Text = "" & dr("CellPhone")
                txtEmail.Text = "" & dr("Email")
                txtJobTitle.Text = "" & dr("JobTitle")
                txtServiceCommission.Text = Val("" & dr("ServiceCommission")) * 100
                txtProductCommission.Text = Val("" & dr("ProductCommission")) * 100
                txtLoginID.Text = "" & dr("LoginID")
                txtPassword.Text = "" & dr("TechPassword")
                chkIncludeInApptNotebook.Checked = IsTrue(dr("IncludeInApptNotebook" & strPublicAppInitials))
                chkEnableOnline.Checked = IsTrue(dr("EnableOnline"))
                chkInactive.Checked = IsTrue(dr("Inactive"))
                For Each strDay As String In strDays
                    CType(Me.Controls("chk" & strDay & "Work"), CheckBox).Checked = IsTrue(dr(strDay & "Work"))
                    Me.Controls("cmb" & strDay & "StartTime").Text = "" & dr(strDay & "StartTime")
                    Me.Controls("cmb" & strDay & "EndTime").Text = "" & dr(strDay & "EndTime")
                Next
                strImageName = "" & dr("ImageName")
                strDepartment = "" & dr("Department")
                strSocialSecurityNumber = "" & dr("SocialSecurityNumber")
                strPIN = "" & dr("PIN")
                dblRegularPay = Val("" & dr("RegularPay"))
                dblOvertimePay = Val("" & dr("OvertimePay"))
            End If
            dr.Close()
            cn.Close()
            LoadImages()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": ReadData: " & ex.Message & " ")
        End Try
    End Sub

    Private Sub Validations()
        booPassValidations = True
        If txtFirstName.Text.Trim = "" Then
            booPassValidations = False
            MsgBox("Invalid First Name.")
        End If
    End Sub

    Private Sub WriteData()
        Try
            Dim strAppID As String = "" & WriteAppID("EmployeesMain", intEmployeeID)
            strSQL = "Update EmployeesMain SET FirstName=@FirstName, MiddleInitial=@MiddleInitial, LastName=@LastName, " & _
                "FullName=@FullName, Address=@Address, City=@City, State=@State, PostalCode=@PostalCode, " & _
                "HomePhone=@HomePhone, CellPhone=@CellPhone, Email=@Email, JobTitle=@JobTitle, " & _
                "ServiceCommission=@ServiceCommission, ProductCommission=@ProductCommission, LoginID=@LoginID, " & _
                "TechPassword=@TechPassword, IncludeInApptNotebook" & strPublicAppInitials & "=@IncludeInApptNotebook, " & _
                "EnableOnline=@EnableOnline, Inactive=@Inactive, ImageName=@ImageName, Department=@Department, " & _
                "SocialSecurityNumber=@SocialSecurityNumber, PIN=@PIN, RegularPay=@RegularPay, OvertimePay=@OvertimePay, "
            For Each strDay As String In strDays
                strSQL &= strDay & "Work=@" & strDay & "Work, " & strDay & "StartTime=@" & strDay & "StartTime, " & _
                    strDay & "EndTime=@" & strDay & "EndTime, "
            Next
            strSQL &= "AppID=@AppID where ID=@ID"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@FirstName", txtFirstName.Text.Trim)
            cmd.Parameters.AddWithValue("@MiddleInitial", txtMiddleInitial.Text)
            cmd.Parameters.AddWithValue("@LastName", txtLastName.Text.Trim)
            ' FullName is first and last name with one space, as the book and sales tickets show it.
            cmd.Parameters.AddWithValue("@FullName", (txtFirstName.Text.Trim & " " & txtLastName.Text.Trim).Trim)
            cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
            cmd.Parameters.AddWithValue("@City", txtCity.Text)
            cmd.Parameters.AddWithValue("@State", txtState.Text)
            cmd.Parameters.AddWithValue("@PostalCode", txtPostalCode.Text)
            cmd.Parameters.AddWithValue("@HomePhone", txtHomePhone.Text)
            cmd.Parameters.AddWithValue("@CellPhone", txtCellPhone.Text)
            cmd.Parameters.AddWithValue("@Email", LCase(txtEmail.Text))
            cmd.Parameters.AddWithValue("@JobTitle", txtJobTitle.Text)
            cmd.Parameters.AddWithValue("@ServiceCommission", Val(txtServiceCommission.Text) / 100)
            cmd.Parameters.AddWithValue("@ProductCommission", Val(txtProductCommission.Text) / 100)
            cmd.Parameters.AddWithValue("@LoginID", txtLoginID.Text.Trim)
            cmd.Parameters.AddWithValue("@TechPassword", txtPassword.Text)
            cmd.Parameters.AddWithValue("@IncludeInApptNotebook", If(chkIncludeInApptNotebook.Checked, 1, 0))
            cmd.Parameters.AddWithValue("@EnableOnline", If(chkEnableOnline.Checked, 1, 0))
            cmd.Parameters.AddWithValue("@Inactive", If(chkInactive.Checked, 1, 0))
            cmd.Parameters.AddWithValue("@ImageName", "" & strImageName)
            cmd.Parameters.AddWithValue("@Department", "" & strDepartment)
            cmd.Parameters.AddWithValue("@SocialSecurityNumber", "" & strSocialSecurityNumber)
            cmd.Parameters.AddWithValue("@PIN", "" & strPIN)
            cmd.Parameters.AddWithValue("@RegularPay", dblRegularPay)
            cmd.Parameters.AddWithValue("@OvertimePay", dblOvertimePay)
            For Each strDay As String In strDays
                cmd.Parameters.AddWithValue("@" & strDay & "Work", If(CType(Me.Controls("chk" & strDay & "Work"), CheckBox).Checked, 1, 0))
                cmd.Parameters.AddWithValue("@" & strDay & "StartTime", Me.Controls("cmb" & strDay & "StartTime").Text)
                cmd.Parameters.AddWithValue("@" & strDay & "EndTime", Me.Controls("cmb" & strDay & "EndTime").Text)
            Next
            cmd.Parameters.AddWithValue("@AppID", strAppID)
            cmd.Parameters.AddWithValue("@ID", intEmployeeID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": WriteData: " & ex.Message & " ")
        End Try
        PauseTime(0)
        UpdateEmployeeSortOrder()
    End Sub

    Sub LoadImages()
        Try
            picImage.Image = Nothing
            If strImageName <> "" Then
                picImage.Image = Image.FromFile(strImageName)
            End If
        Catch
        End Try
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        If booPassValidations = True Then
            WriteData()
            Me.Close()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnPayrollInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayrollInfo.Click
        frmEmployeesPayrollInfo.ShowDialog()
    End Sub

    Private Sub btnNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotes.Click
        strNoteType = "Notes"
        frmEmployeePersonnelNotes.ShowDialog()
    End Sub

    Private Sub btnReviews_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReviews.Click
        strNoteType = "Reviews"
        frmEmployeePersonnelNotes.ShowDialog()
    End Sub

    Private Sub btnServiceExclusions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServiceExclusions.Click
        frmEmployeeServiceExclusions.ShowDialog()
    End Sub

    Private Sub btnFindPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindPicture.Click
        strPublicPictureAddEditCalledFrom = "frmEmployeesMod"
        frmToolsPictureAddEdit.ShowDialog()
    End Sub

    Private Sub btnTakePicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTakePicture.Click
        strPublicFrmToolsWebCamCalledFrom = "frmEmployeesMod"
        frmToolsWebcam.ShowDialog()
    End Sub

    Private Sub txtFirstName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstName.LostFocus
        txtFirstName.Text = RemoveIllegalCharacters(txtFirstName.Text)
    End Sub

    Private Sub txtLastName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLastName.LostFocus
        txtLastName.Text = RemoveIllegalCharacters(txtLastName.Text)
    End Sub
End Class
