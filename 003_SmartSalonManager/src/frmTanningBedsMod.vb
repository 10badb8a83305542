''' <summary>
''' Edits the name and notes of one tanning bed row identified by intBedID. On load, it either reads
''' the row picked on frmTanningBedsMain (Edit) or takes an ID from GetMainIDNoAppID (Add). Both
''' modes save through the same UPDATE on that ID. Saving runs Validations and then WriteData, and
''' booPassValidations, which both set, decides whether the form clears and closes. Any close makes
''' the main form run DeleteBlankRecords, reset its query to sort by BedName and refill its list.
''' </summary>
Public Class frmTanningBedsMod
    ''' <summary>
    ''' Row ID used by ReadData and WriteData; Load fills it from the main form in Edit mode or from
    ''' GetMainIDNoAppID in Add mode.
    ''' </summary>
    Public intBedID As Integer
    ''' <summary>
    ''' Set True by Validations, then cleared by an empty name or a write exception; btnSaveAndClose
    ''' checks it after each step.
    ''' </summary>
    Dim booPassValidations As Boolean
    Public strImageNameMain As String
    Public strImageNameBefore As String
    Public strImageNameAfter As String
    Public strContactPhone As String
    Public strGender As String
    Public strNoteType As String
    Dim strSQL As String
    Dim intEmployeeID As Integer

    ''' <summary>
    ''' Runs on every close, including Escape through btnClose, so the main list is refreshed even
    ''' when nothing was saved.
    ''' </summary>
    Private Sub frmTanningBedsMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmTanningBedsMain.DeleteBlankRecords()
        frmTanningBedsMain.strSQL = "select ID, BedName from TanningBeds" & strPublicAppInitials & " " _
                                        & "order by BedName"
        frmTanningBedsMain.FillListBox()
    End Sub

    Private Sub frmTanningBedsMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ClearFields()
        frmTanningBedsMain.DeleteBlankRecords()
        If frmTanningBedsMain.strButtonClicked = "Edit" Then
            Me.Text = "Edit Tanning Bed"
            intBedID = frmTanningBedsMain.intBedID
            If frmTanningBedsMain.strButtonClicked = "Edit" Then ReadData()
        Else
            Me.Text = "Add Tanning Bed"
            ' WriteData only issues an UPDATE, so in Add mode the save lands on the row with the
            ' ID returned here.
            intBedID = GetMainIDNoAppID("TanningBeds" & strPublicAppInitials & "", "BedName")
        End If
        ' Runs after the mode is chosen, so the Save button's enabled state is set for both Add
        ' and Edit.
        ValidateSecurity()
    End Sub

    Private Sub ReadData()
        Dim cn As SqlServerCe.SqlCeConnection = Nothing
        Dim dr As SqlServerCe.SqlCeDataReader = Nothing
        Try

            Dim strSQL As String
            strSQL = "SELECT * from TanningBeds" & strPublicAppInitials & " where ID=" & intBedID

            Dim cmd As SqlServerCe.SqlCeCommand
            Dim strErrorMsg As String

            cn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader()
            strErrorMsg = ""

            ' Only the first matching row is read; if none match, the fields stay empty from
            ' ClearFields.
            If dr.Read Then
                txtTanningBedName.Text = "" & dr("BedName")
                txtNotes.Text = "" & dr("Notes")
            End If
            dr.Close()
            cn.Close()


        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' Closes the reader and connection on failure too; each is skipped when it was never
            ' created.
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try
    End Sub

    Private Sub Validations()
        booPassValidations = True
        ' Trim makes a name of only spaces fail as well.
        If txtTanningBedName.Text.Trim = "" Then
            booPassValidations = False
            MsgBox("Invalid Reminder Name.", MsgBoxStyle.Information)
            Exit Sub
        End If

    End Sub

    Private Sub WriteData()
        Dim cn As New SqlServerCe.SqlCeConnection
        Dim cmd As New SqlServerCe.SqlCeCommand
        Try


            ' Open connect and write record.
            cn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()

            strSQL = "Update TanningBeds" & strPublicAppInitials & " SET "
            strSQL = strSQL & "BedName=@BedName, "
            strSQL = strSQL & "Notes=@Notes "
            ' The text values go in as parameters, while the ID is appended from the Integer
            ' field.
            strSQL = strSQL & "where ID=" & intBedID

            cmd = New SqlServerCe.SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@BedName", txtTanningBedName.Text)
            cmd.Parameters.AddWithValue("@Notes", txtNotes.Text)
            cmd.ExecuteNonQuery()

            MsgBox("Bed Updated.", MsgBoxStyle.Information)

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            ' Clearing the flag keeps the form open after a failed write, because btnSaveAndClose
            ' checks it again.
            booPassValidations = False
        Finally
            cmd.Dispose()
            cn.Dispose()
        End Try
        ' Sits outside the Try, so the sort-order update runs even when the UPDATE failed.
        UpdateBedSortOrder()
    End Sub

    Private Sub ClearFields()
        txtTanningBedName.Text = ""
        txtNotes.Text = ""
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        If booPassValidations = True Then
            WriteData()
            If booPassValidations = True Then
                ClearFields()
                frmTanningBedsMain.FillListBox()
                Me.Close()
            End If
        End If
    End Sub


    Private Sub ValidateSecurity()

        ' With login validation off, the Save button keeps its designer setting.
        If booPublicValidateLogin = False Then
        Else

            ' Check security
            SecurityModifyCheck("TanBeds")
            If booPublicSecurityAllowModify = True Then
                btnSaveAndClose.Enabled = True
            Else
                btnSaveAndClose.Enabled = False
            End If

        End If
    End Sub
End Class
