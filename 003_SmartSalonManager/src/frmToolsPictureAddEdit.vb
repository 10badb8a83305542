Option Explicit On
Imports System.Data.SqlServerCe
Imports System.IO
''' <summary>
''' Opens from a calling form chosen by strPublicPictureAddEditCalledFrom, reads that form's image
''' path on load and writes it back on Save and Close. An empty path means no picture.
''' </summary>
Public Class frmToolsPictureAddEdit
    'SUMMARY:  DESIGNED TO EDIT AND WRITE VARIOUS IMAGES TO TABLES
    Dim strImageName As String
    Dim strSQL As String
#Region "BUTTON CLICKS"
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Closing without saving leaves the caller's path untouched.
        Me.Close()

    End Sub
    Private Sub frmPictureAddEdit_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Lets Escape close the form the same way as the Close button.
        CancelButton = btnClose

        PictureBox1.Image = Nothing
        ' Set the SizeMode for the display to stretch-to-fit.
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        ' The caller string must match exactly. Any other value, including frmLogos1, leaves the
        ' title as "Picture" and the box empty.
        If strPublicPictureAddEditCalledFrom = "frmSettingsMain" Then
            Text = "Main Picture"
            'GET MAIN IMAGE NAME FROM FORM
            strImageName = frmSettingsMain.strMainImageName
            ' Load images into Viewer from images passed
            If strImageName <> "" Then
                ' Set the Image property of the PictureBox.
                PictureBox1.Image = Image.FromFile(strImageName)
            End If

        ElseIf strPublicPictureAddEditCalledFrom = "frmCustomersMod-Main" Then
            Text = "Customers Main Picture"
            'GET MAIN IMAGE NAME FROM FORM
            strImageName = frmCustomersMod.strImageNameMain
            ' Load images into Viewer from images passed
            If strImageName <> "" Then
                ' Set the Image property of the PictureBox.
                PictureBox1.Image = Image.FromFile(strImageName)
            End If
        ElseIf strPublicPictureAddEditCalledFrom = "frmCustomersMod-Before" Then
            Text = "Customers BeforePicture"
            'GET MAIN IMAGE NAME FROM FORM
            strImageName = frmCustomersMod.strImageNameBefore
            ' Load images into Viewer from images passed
            If strImageName <> "" Then
                ' Set the Image property of the PictureBox.
                PictureBox1.Image = Image.FromFile(strImageName)
            End If

        ElseIf strPublicPictureAddEditCalledFrom = "frmCustomersMod-After" Then
            Text = "Customers After Picture"
            'GET MAIN IMAGE NAME FROM FORM
            strImageName = frmCustomersMod.strImageNameAfter
            ' Load images into Viewer from images passed
            If strImageName <> "" Then
                ' Set the Image property of the PictureBox.
                PictureBox1.Image = Image.FromFile(strImageName)
            End If

        ElseIf strPublicPictureAddEditCalledFrom = "frmEmployeesMod" Then
            Text = "Employee Picture"
            'GET IMAGE NAME FROM FORM
            strImageName = frmEmployeesMod.strImageName
            ' Load images into Viewer from images passed
            If strImageName <> "" Then
                ' Set the Image property of the PictureBox.
                PictureBox1.Image = Image.FromFile(strImageName)
            End If
        ElseIf strPublicPictureAddEditCalledFrom = "frmItemsProductsMod" Then
            Text = "Product Picture"
            'GET IMAGE NAME FROM FORM
            strImageName = frmItemsProductsMod.strImageName
            ' Load images into Viewer from images passed
            If strImageName <> "" Then
                ' Set the Image property of the PictureBox.
                PictureBox1.Image = Image.FromFile(strImageName)
            End If
        End If
    End Sub
    Private Sub btnFindPicture_Click(sender As System.Object, e As System.EventArgs) Handles btnFindPicture.Click
        'allow user to find image

        Dim dlg As New OpenFileDialog
        Dim sFileName As String = ""

        With dlg
            .Filter = "Supported Images|*.bmp;*.jpg|Bitmap Images|*.bmp|JPEG Images|*.jpg|All Files|*.*"
            .Title = "Select Image to Open"
            .Multiselect = True
            .CheckFileExists = True
            ' Starts browsing in the process's current working directory, not the application
            ' folder.
            .InitialDirectory = IO.Directory.GetCurrentDirectory
            If .ShowDialog() = DialogResult.OK Then
                ' With Multiselect on, FileName holds only the first chosen file. On Cancel the
                ' previous path and picture stay as they were.
                strImageName = .FileName
            End If
            .Dispose()
            dlg = Nothing

            ' Set the Image property of the PictureBox.
            If strImageName <> "" Then
                PictureBox1.Image = Image.FromFile(strImageName)
            End If


        End With
    End Sub
    ''' <summary>
    ''' Each branch sets the caller's path field before calling its LoadImages, so the caller
    ''' reloads from the new value. Only the main settings branch writes to the database here; the
    ''' others only receive the path.
    ''' </summary>
    Private Sub btnSaveAndClose_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveAndClose.Click
        'FOR LOGOS 1 AND 2
        If strPublicPictureAddEditCalledFrom = "frmLogos1" Then
            frmSettingsLogos.strImageName1 = strImageName

            If Trim(strImageName) <> "" Then
                frmSettingsLogos.PictureBox1.Image = Image.FromFile(strImageName)
                frmSettingsLogos.PictureBox1.Visible = True
            ElseIf strPublicPictureAddEditCalledFrom = "frmLogos2" Then
                frmSettingsLogos.PictureBox1.Image = Image.FromFile("")
                frmSettingsLogos.PictureBox1.Visible = False
            End If

            'FOR MAIN
        ElseIf strPublicPictureAddEditCalledFrom = "frmSettingsMain" Then
            frmSettingsMain.strMainImageName = strImageName
            'WRITE Name TO SettingsMain FILE
            WriteMainImage()

            If Trim(strImageName) <> "" Then

            End If

        ElseIf strPublicPictureAddEditCalledFrom = "frmCustomersMod-Main" Then
            frmCustomersMod.strImageNameMain = strImageName
            frmCustomersMod.LoadImages()
            If Trim(strImageName) <> "" Then

            End If

        ElseIf strPublicPictureAddEditCalledFrom = "frmCustomersMod-Before" Then
            frmCustomersMod.strImageNameBefore = strImageName
            frmCustomersMod.LoadImages()
            If Trim(strImageName) <> "" Then

            End If

        ElseIf strPublicPictureAddEditCalledFrom = "frmCustomersMod-After" Then
            frmCustomersMod.strImageNameAfter = strImageName
            frmCustomersMod.LoadImages()
            If Trim(strImageName) <> "" Then

            End If

        ElseIf strPublicPictureAddEditCalledFrom = "frmEmployeesMod" Then
            frmEmployeesMod.strImageName = strImageName
            frmEmployeesMod.LoadImages()
            If Trim(strImageName) <> "" Then

            End If
        ElseIf strPublicPictureAddEditCalledFrom = "frmItemsProductsMod" Then
            frmItemsProductsMod.strImageName = strImageName
            frmItemsProductsMod.LoadImages()
            If Trim(strImageName) <> "" Then

            End If
        End If

        Me.Close()
    End Sub
    Private Sub WriteMainImage()
        'SUMMARY:  WRITE OUT THE MAIN IMAGE NAME
        strSQL = "Update SettingsMain SET "
        ' The SQL has no WHERE clause, so every SettingsMain row gets this path. Doubling quotes
        ' keeps a path such as C:\Pics\Ann's.jpg (stored as Ann''s.jpg) from ending the SQL
        ' literal early.
        strSQL = strSQL & "MainImageName='" & Replace(strImageName, "'", "''") & "'"
        ' Passes a caller label to RunSQL, here "frmToolsPictureAddEdit:WriteMainImage".
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
    End Sub


    Private Sub btnRemove_Click(sender As System.Object, e As System.EventArgs) Handles btnRemove.Click
        PictureBox1.Image = Nothing
        ' Clearing only changes this form. The caller and the database change only through Save
        ' and Close, which hands on the empty path.
        strImageName = ""

    End Sub
#End Region

End Class
