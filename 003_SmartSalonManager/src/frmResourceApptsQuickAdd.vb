''' <summary>
''' Sets a name on a resource row fetched when the form loads. Save and Close runs Validations,
''' which sets booPassValidations, and only when that flag is True does WriteData update the row and
''' the form close. The table name is ResourcesMain plus strPublicAppInitials, both when loading and
''' when writing.
''' </summary>
Public Class frmResourceApptsQuickAdd
    Private intResourceID As Integer
    Private strSQL As String
    Private booPassValidations As Boolean

    Private Sub frmResourceApptsQuickAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ClearFields()
        Me.Text = "Add Resource"
        ' WriteData's WHERE clause targets this ID, which is fetched once per load.
        intResourceID = CInt(GetMainIDNoAppID("ResourcesMain" & strPublicAppInitials, "ResourceName"))
    End Sub
    Private Sub ClearFields()
        txtResourceName.Text = ""
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        If booPassValidations = True Then
            WriteData()
            Me.Close()
        End If

    End Sub
    Private Sub Validations()
        booPassValidations = True
        ' A name of only spaces fails this check, but the untrimmed text is what gets saved.
        If txtResourceName.Text.Trim = "" Then
            booPassValidations = False
            MsgBox("Invalid Resource Name.")
        Else

        End If
    End Sub
    Private Sub WriteData()
        strSQL = "Update ResourcesMain" & strPublicAppInitials & " SET "
        ' Quotes are doubled for the SQL literal, so "Bob's Chair" is written as 'Bob''s Chair'.
        strSQL = strSQL & "Resourcename='" & txtResourceName.Text.Replace("'", "''") & "', "
        ' Each save overwrites Notes with an empty string.
        strSQL = strSQL & "Notes='' "

        strSQL = strSQL & "where ID=" & intResourceID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod.Name)

        PauseTime(1)

        ' This runs only after the UPDATE and the pause.
        UpdateResourceSortOrder()
    End Sub

End Class
