' Lets the user view and edit an employee's department, social security number, PIN and regular
' and overtime pay, values kept in fields of frmEmployeesMod rather than in this form. On load the
' department list is filled from the database, then the current values are copied into the
' controls. Save and Close copies them back and closes, while the Close button leaves them
' untouched. Both pay boxes are reformatted when they lose focus.
Imports System.Data.SqlServerCe

Public Class frmEmployeesPayrollInfo

    Private Sub frmEmployeesPayrollInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = Me.btnClose
        ' PopulateCombos runs first so the department list is already filled when ReadData sets
        ' the combo's text.
        Call PopulateCombos()
        Call ReadData()

        ' Only saving is blocked here; the fields stay editable, but any changes are dropped on
        ' close.
        If frmEmployeesMod.booAllowModify = False Then
            Me.btnSaveAndClose.Enabled = False
        End If
    End Sub

    Private Sub ReadData()
        Me.cmbDepartment.Text = frmEmployeesMod.strDepartment
        Me.txtSocialSecurityNumber.Text = frmEmployeesMod.strSocialSecurityNumber
        Me.txtOvertimePay.Text = FormatNumber2(frmEmployeesMod.dblOvertimePay)
        Me.txtPIN.Text = frmEmployeesMod.strPIN
        Me.txtRegularPay.Text = FormatNumber2(frmEmployeesMod.dblRegularPay)
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Call WriteData()
        Me.Close()
    End Sub

    Private Sub WriteData()
        frmEmployeesMod.strDepartment = Me.cmbDepartment.Text
        frmEmployeesMod.strSocialSecurityNumber = Me.txtSocialSecurityNumber.Text
        ' Val reads the leading numeric part and gives 0 for text that isn't numeric, so "12.5abc"
        ' stores 12.5 and "abc" stores 0.
        frmEmployeesMod.dblOvertimePay = Val(Me.txtOvertimePay.Text)
        frmEmployeesMod.dblRegularPay = Val(Me.txtRegularPay.Text)
        frmEmployeesMod.strPIN = Me.txtPIN.Text
    End Sub

    Private Sub ClearFields()
        Me.cmbDepartment.Text = ""
        Me.txtSocialSecurityNumber.Text = ""
        Me.txtOvertimePay.Text = ""
        Me.txtPIN.Text = ""
        Me.txtRegularPay.Text = ""
    End Sub

    Private Sub PopulateCombos()
        Dim sql As String
        Dim MyConnection As SqlCeConnection = Nothing
        Dim MyDataReader As SqlCeDataReader = Nothing
        Try
            sql = "SELECT ID, DepartmentName FROM DepartmentsMain where AppID LIKE @AppID order by DepartmentName"

            Dim MyCommand As SqlCeCommand

            MyConnection = New SqlCeConnection(strPublicConnectionString)
            MyConnection.Open()

            MyCommand = New SqlCeCommand(sql, (MyConnection))
            ' The % wildcards on both sides match any AppID that contains strPublicAppID anywhere,
            ' not just an exact match.
            MyCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            MyDataReader = MyCommand.ExecuteReader

            Do While MyDataReader.Read()
                ' Each item pairs the department ID with its name, but WriteData saves only the
                ' combo's text, not the ID.
                Me.cmbDepartment.Items.Add(New VDPair(MyDataReader.Item("ID"), MyDataReader.Item("DepartmentName")))
            Loop

            MyDataReader.Close()
            MyConnection.Close()
        Catch ex As Exception
            ' On failure the list may be partly filled or empty, and Finally still disposes the
            ' reader and connection.
            MsgBox(strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If MyDataReader IsNot Nothing Then MyDataReader.Dispose()
            If MyConnection IsNot Nothing Then MyConnection.Dispose()
        End Try
    End Sub

    Private Sub txtRegularPay_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegularPay.LostFocus
        ' Normalises the typed value when focus leaves, so "abc" is shown as the formatted form of
        ' 0.
        Me.txtRegularPay.Text = FormatNumber2(Val(Me.txtRegularPay.Text))
    End Sub

    Private Sub txtRegularPay_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegularPay.TextChanged

    End Sub

    Private Sub txtOvertimePay_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOvertimePay.LostFocus
        Me.txtOvertimePay.Text = FormatNumber2(Val(Me.txtOvertimePay.Text))
    End Sub

    Private Sub txtOvertimePay_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOvertimePay.TextChanged

    End Sub
End Class
