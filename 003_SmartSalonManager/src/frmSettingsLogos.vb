' Shows the two logo images named in the first SettingsMain row and lets the user open a picture
' dialog for either logo. On load, ReadData fetches both file paths into the public name fields,
' then calls LoadLogo1 and LoadLogo2 to copy each file into its picture box. Database errors are
' logged, and image errors are ignored.
Imports System.Data.SqlServerCe


Public Class frmSettingsLogos

    Public strImageName1 As String
    Public strImageName2 As String
    Dim strSQL As String


    Private Sub frmSettingsLogos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = Me.btnClose

        lblMessage.Text = "Logos will be displayed on Estimates, Repair Orders, Invoices and Payment Receipts." & vbCrLf

        ReadData()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub ReadData()
        ' Saved so the catch block can name the failing method in the log.
        strPublicProcedureName = Reflection.MethodBase.GetCurrentMethod.Name

        Dim conn As SqlCeConnection = Nothing
        Dim cmd As SqlCeCommand
        Dim dr As SqlCeDataReader = Nothing

        Try

            'Setup Query
            strSQL = "SELECT Logo1, Logo2 from SettingsMain"

            conn = New SqlCeConnection(strPublicConnectionString)
            conn.Open()

            cmd = New SqlCeCommand(strSQL, conn)
            dr = cmd.ExecuteReader()

            ' Only the first row is used; with no rows, both names keep their previous values.
            If dr.Read Then

                ' A null Logo2 cannot convert to String, so the assignment throws and the
                ' error is logged.
                strImageName1 = dr.Item("Logo1").ToString()
                strImageName2 = dr.Item("Logo2")

            End If

            dr.Close()
            conn.Close()

        Catch ex As Exception

            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

        Finally

            If dr IsNot Nothing Then dr.Close()
            If conn IsNot Nothing Then conn.Close()

        End Try


        ' Runs even after a caught error, using whichever names were assigned before it.
        LoadLogo1()
        LoadLogo2()

    End Sub

    Private Sub LoadLogo1()

        Try
            Using img As Image = Image.FromFile(strImageName1)
                ' Copying into a new Bitmap lets the Using block dispose the loaded image and
                ' release its file, while the picture box keeps the copy.
                PictureBox1.Image = New Bitmap(img)
            End Using

        Catch

        End Try
    End Sub

    Private Sub LoadLogo2()

        Try
            Using img As Image = Image.FromFile("" & strImageName2)
                PictureBox2.Image = New Bitmap(img)
            End Using

        Catch

        End Try
    End Sub

    Private Sub btnFindLogo1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindLogo1.Click

        ' The caller tag is set before the modal dialog opens, and the second button sets a
        ' different tag for the same dialog.
        strPublicPictureAddEditCalledFrom = "frmLogos1"
        frmToolsPictureAddEdit.ShowDialog()

    End Sub

    Private Sub btnFindLogo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindLogo2.Click
        strPublicPictureAddEditCalledFrom = "frmLogos2"
        frmToolsPictureAddEdit.ShowDialog()
    End Sub

End Class
