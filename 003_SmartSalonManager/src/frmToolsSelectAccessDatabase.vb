Option Explicit On

''' <summary>
''' Picks the database file. A file the program can read is saved as the connection string in
''' My.Settings.PathToData, keeping the rest of the current connection string.
''' </summary>
Public Class frmToolsSelectAccessDatabase

    Private Sub frmToolsSelectAccessDatabase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        Me.Text = "Select Database"
        lblInstructions.Text = "This window allows you to connect to the Database." & vbNewLine & _
                               "Click Browse to choose the database file (CalvaTor.sdf)," & vbNewLine & _
                               "then click Connect to Database."
        txtPathToData.Text = GetDataSource(strPublicConnectionString)
    End Sub

    ''' <summary>
    ''' The file named by the Data Source part of a connection string.
    ''' </summary>
    Private Function GetDataSource(ByVal ConnectionString As String) As String
        GetDataSource = ""
        For Each strPart As String In ("" & ConnectionString).Split(";"c)
            If strPart.Trim.StartsWith("Data Source=", StringComparison.OrdinalIgnoreCase) Then
                GetDataSource = strPart.Trim.Substring("Data Source=".Length)
            End If
        Next
    End Function

    ''' <summary>
    ''' The current connection string with its Data Source replaced by FileName.
    ''' </summary>
    Private Function MakeConnectionString(ByVal FileName As String) As String
        Dim strParts As New List(Of String)
        strParts.Add("Data Source=" & FileName)
        For Each strPart As String In ("" & strPublicConnectionString).Split(";"c)
            If strPart.Trim <> "" And Not strPart.Trim.StartsWith("Data Source=", StringComparison.OrdinalIgnoreCase) Then
                strParts.Add(strPart.Trim)
            End If
        Next
        Return String.Join(";", strParts) & ";"
    End Function

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Using dlgOpen As New OpenFileDialog
            dlgOpen.Filter = "Database Files (*.sdf)|*.sdf|All Files (*.*)|*.*"
            dlgOpen.FileName = txtPathToData.Text
            If dlgOpen.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtPathToData.Text = dlgOpen.FileName
            End If
        End Using
    End Sub

    Private Sub btnConnectToDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnectToDB.Click
        Dim strConnectionString As String = MakeConnectionString(txtPathToData.Text.Trim)
        If txtPathToData.Text.Trim = "" OrElse ValidDBConnection(strConnectionString) = False Then
            MsgBox("Unable to connect to this application's database at the above location.")
            Exit Sub
        End If
        strPublicConnectionString = strConnectionString
        My.Settings.PathToData = strConnectionString
        My.Settings.Save()
        MsgBox("Successfully connected to the application database.")
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The splash keeps asking until a database opens, so Exit is the way out without one.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub
End Class
