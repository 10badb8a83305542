' Edits the default appointment interval stored in the "Settings" table plus the shared
' app-initials suffix. On load the combo is filled with three fixed choices, then the saved value
' from the first settings row is shown. Save and Close checks that the combo text is not blank,
' writes it back with an UPDATE through the shared RunSQL helper, and closes. An invalid entry
' keeps the form open.
Imports System.Data.SqlServerCe

Public Class frmSettingsApptOptions
    Dim strSQL As String

    Private Sub frmSettingsApptOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CancelButton = btnClose
        ' Must run before ReadData, which would otherwise have the list cleared after the saved
        ' value was shown.
        PopulateCombos()
        ReadData()
    End Sub

    Private Sub PopulateCombos()
        cmbDefaultApptInterval.Items.Clear()
        cmbDefaultApptInterval.Items.Add("5 minutes")
        cmbDefaultApptInterval.Items.Add("15 minutes")
        cmbDefaultApptInterval.Items.Add("30 minutes")
    End Sub

    Private Sub ReadData()
        Try
            ' Only DefaultApptInterval is read, from the first row; a NULL becomes an empty string
            ' through the "" concatenation.
            strSQL = "SELECT * from Settings" & strPublicAppInitials
            Dim cmd As SqlCeCommand
            Using cn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            Using dr As SqlCeDataReader = cmd.ExecuteReader()
            If dr.Read() Then
                cmbDefaultApptInterval.Text = "" & dr("DefaultApptInterval")
            End If
            dr.Close()
            End Using
            cn.Close()
            End Using
        Catch ex As Exception
            ' Set here so the logged message names this method, not a value left over from
            ' elsewhere.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnSaveAndClose_Click(sender As Object, e As EventArgs) Handles btnSaveAndClose.Click
        ' On failure the user has already seen a message box, and the form stays open for
        ' correction.
        If Not PassValidations() Then
            Exit Sub
        End If
        WriteData()
        Me.Close()
    End Sub

    Private Function PassValidations() As Boolean
        Dim b As Boolean = True

        ' Whitespace-only text counts as blank, so "   " is rejected.
        If cmbDefaultApptInterval.Text.Trim = "" Then
            b = False
            MsgBox("Invalid Appt Interval.")
        End If

        Return b
    End Function

    Private Sub WriteData()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        strSQL = "Update Settings" & strPublicAppInitials & " SET "
        ' Single quotes are doubled inside the SQL literal, so an entry like 5 o'clock is stored
        ' unchanged as typed. The statement has no WHERE clause, so it updates every settings row.
        strSQL = strSQL & "DefaultApptInterval='" & Replace(cmbDefaultApptInterval.Text, "'", "''") & "' "
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
