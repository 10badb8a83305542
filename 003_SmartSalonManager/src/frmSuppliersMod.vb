Imports System.Data.SqlServerCe
''' <summary>
''' Adds or edits one SuppliersMain row. The mode and ID come from frmSuppliersMain, or from
''' frmSuppliersMainFromProducts when a product form opened the suppliers list.
''' </summary>
Public Class frmSuppliersMod
    Public intSupplierID As Integer
    Dim booPassValidations As Boolean
    Dim strSQL As String

    Private Function FromProducts() As Boolean
        Return strPublicfrmSuppliersMainCalledFrom = "frmItemsProductsMod"
    End Function

    Private Sub frmSuppliersMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ClearFields()
        Dim strButtonClicked As String
        If FromProducts() Then
            strButtonClicked = frmSuppliersMainFromProducts.strButtonClicked
            intSupplierID = frmSuppliersMainFromProducts.intSupplierID
        Else
            strButtonClicked = frmSuppliersMain.strButtonClicked
            intSupplierID = frmSuppliersMain.intSupplierID
        End If
        If strButtonClicked = "Edit" Then
            Me.Text = "Edit Supplier"
            ReadData()
        Else
            Me.Text = "Add Supplier"
            ' WriteData updates this placeholder row; an unsaved one is removed by the list's
            ' DeleteBlankRecords.
            intSupplierID = CInt(GetMainID("SuppliersMain", "CompanyName"))
        End If
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            SecurityModifyCheck("Suppliers")
            btnSaveAndClose.Enabled = booPublicSecurityAllowModify
        End If
    End Sub

    Private Sub frmSuppliersMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If FromProducts() Then
            frmSuppliersMainFromProducts.DeleteBlankRecords()
        Else
            frmSuppliersMain.DeleteBlankRecords()
            frmSuppliersMain.FillListBox()
        End If
    End Sub

    Private Sub ClearFields()
        For Each ctl As Control In Me.Controls
            If TypeOf ctl Is TextBox Then ctl.Text = ""
        Next
    End Sub

    Private Sub ReadData()
        Try
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand("SELECT * from SuppliersMain where ID=@ID", cn)
            cmd.Parameters.AddWithValue("@ID", intSupplierID)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            If dr.Read Then
                txtCompanyName.Text = "" & dr("CompanyName")
                txtAddress.Text = "" & dr("Address")
                txtCity.Text = "" & dr("City")
                txtState.Text = "" & dr("State")
                txtPostalCode.Text = "" & dr("PostalCode")
                txtContactFirstName.Text = "" & dr("ContactFirstName")
                txtContactLastName.Text = "" & dr("ContactLastName")
                txtContactEmail.Text = "" & dr("ContactEmail")
                txtPhone1.Text = "" & dr("Phone1")
                txtPhone2.Text = "" & dr("Phone2")
                txtFax.Text = "" & dr("Fax")
                txtWebsite.Text = "" & dr("Website")
                txtAccountNumber.Text = "" & dr("AccountNumber")
                txtCreditLimit.Text = "" & dr("CreditLimit")
                txtNetTerms.Text = "" & dr("NetTerms")
                txtComments.Text = "" & dr("Comments")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": ReadData: " & ex.Message & " ")
        End Try
    End Sub

    Private Sub Validations()
        booPassValidations = True
        If txtCompanyName.Text.Trim = "" Then
            booPassValidations = False
            MsgBox("Invalid Company Name.")
        End If
    End Sub

    Private Sub WriteData()
        Try
            Dim strAppID As String = "" & WriteAppID("SuppliersMain", intSupplierID)
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "Update SuppliersMain SET CompanyName=@CompanyName, Address=@Address, City=@City, State=@State, " & _
                "PostalCode=@PostalCode, ContactFirstName=@ContactFirstName, ContactLastName=@ContactLastName, " & _
                "ContactEmail=@ContactEmail, Phone1=@Phone1, Phone2=@Phone2, Fax=@Fax, Website=@Website, " & _
                "AccountNumber=@AccountNumber, CreditLimit=@CreditLimit, NetTerms=@NetTerms, Comments=@Comments, " & _
                "AppID=@AppID where ID=@ID"
            Dim cmd As New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@CompanyName", txtCompanyName.Text)
            cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
            cmd.Parameters.AddWithValue("@City", txtCity.Text)
            cmd.Parameters.AddWithValue("@State", txtState.Text)
            cmd.Parameters.AddWithValue("@PostalCode", txtPostalCode.Text)
            cmd.Parameters.AddWithValue("@ContactFirstName", txtContactFirstName.Text)
            cmd.Parameters.AddWithValue("@ContactLastName", txtContactLastName.Text)
            cmd.Parameters.AddWithValue("@ContactEmail", LCase(txtContactEmail.Text))
            cmd.Parameters.AddWithValue("@Phone1", txtPhone1.Text)
            cmd.Parameters.AddWithValue("@Phone2", txtPhone2.Text)
            cmd.Parameters.AddWithValue("@Fax", txtFax.Text)
            cmd.Parameters.AddWithValue("@Website", txtWebsite.Text)
            cmd.Parameters.AddWithValue("@AccountNumber", txtAccountNumber.Text)
            cmd.Parameters.AddWithValue("@CreditLimit", txtCreditLimit.Text)
            cmd.Parameters.AddWithValue("@NetTerms", txtNetTerms.Text)
            cmd.Parameters.AddWithValue("@Comments", txtComments.Text)
            cmd.Parameters.AddWithValue("@AppID", strAppID)
            cmd.Parameters.AddWithValue("@ID", intSupplierID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": WriteData: " & ex.Message & " ")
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
End Class
