''' <summary>
''' Shows the program's name, version and registration state as the splash screen stored it. It
''' only reads the licence settings; activation stays with frmToolsSoftwareActivation.
''' </summary>
Public Class frmToolsAbout

    Dim TranslateDates As New TranslateDates

    Private Sub frmToolsAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnOK
        Me.AcceptButton = btnOK
        Me.Text = "About " & strPublicAppName
        lblAppName.Text = strPublicAppName
        Try
            Dim myFileVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
            lblVersion.Text = "ver. " & myFileVersionInfo.FileMajorPart & "." & myFileVersionInfo.FileBuildPart
            lblCopyright.Text = "" & myFileVersionInfo.LegalCopyright
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        lblLicensedTo.Text = "This software is Licensed to: " & GetStringSetting("SettingsMain", "BusinessName")
        lblRegistration.Text = GetRegistrationText()
    End Sub

    ''' <summary>
    ''' The same licence settings frmToolsSplash.CheckRegistration reads: the lock key, the licence
    ''' type and, for a trial, its expiry date.
    ''' </summary>
    Private Function GetRegistrationText() As String
        Dim strAppType As String = Dcrypt(GetSettings2("LD2"))
        If Dcrypt(GetSettings2("XT3")) = "lockitdown" Then
            Return "This software has expired."
        ElseIf strAppType = "trial" Then
            Return "Unregistered Version. Expires on " & TranslateDates.MakeUSDate(Dcrypt(GetSettings2("GD1")))
        ElseIf strAppType = "" Then
            Return "Unregistered Version."
        Else
            Return "Registered Version (" & strAppType & ")."
        End If
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
