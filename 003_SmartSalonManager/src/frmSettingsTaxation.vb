' Loads, edits and saves the salon's tax settings in the SettingsMain table: one or two tax
' levels, each tax's name and rate, and whether the second tax is applied to items or on top of
' the first tax. Loading runs Disable2LevelsTaxation first and then ReadData, which fills the
' controls and switches the second-tax controls on or off. Saving runs Validations, which sets the
' shared booPassValidations flag. WriteData then builds one UPDATE statement and hands it to
' RunSQL. Rates are kept as fractions in the table and shown as percentages on the form.
Imports System.Data.SqlServerCe
Imports System.Reflection
Public Class frmSettingsTaxation
    ''' <summary>
    ''' Set by Validations and read right after it by btnSaveAndClose_Click, so Validations must run
    ''' before the flag is checked.
    ''' </summary>
    Dim booPassValidations As Boolean
    Dim strSQL As String
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    Private Sub frmSettingsTaxation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ' Starting disabled means ReadData's Enabled checks leave the Tax 2 fields blank unless
        ' the stored row turns two levels on.
        Call Disable2LevelsTaxation()
        Call ReadData()
    End Sub
    Private Sub ReadData()
        strPublicProcedureName = MethodBase.GetCurrentMethod.Name
        Try
            strSQL = "SELECT * from SettingsMain"
            Dim cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Dim dr As SqlCeDataReader = cmd.ExecuteReader
            ' Only the first row returned is read. With no row, the controls keep their designer
            ' values.
            If dr.Read() Then
                ' A null flag is treated as one tax level.
                If IsDBNull(dr.Item("TwoLevelsTaxation")) = False Then
                    If dr.Item("TwoLevelsTaxation") = True Then
                        rad1LevelTaxation.Checked = False
                        rad2LevelsTaxation.Checked = True
                        ' Each CheckedChanged handler also fires on unchecking, so this explicit
                        ' call after both radios are set decides the final enabled state.
                        Call Enable2LevelsTaxation()
                    Else
                        rad1LevelTaxation.Checked = True
                        rad2LevelsTaxation.Checked = False
                        Call Disable2LevelsTaxation()
                    End If
                Else
                    rad1LevelTaxation.Checked = True
                    rad2LevelsTaxation.Checked = False
                    Call Disable2LevelsTaxation()
                End If
                ' A null setting defaults to applying the second tax on the first tax.
                If IsDBNull(dr.Item("SecondTaxApplyOnFirstTax")) = False Then
                    If dr.Item("SecondTaxApplyOnFirstTax") = False Then
                        radApplyOnItems.Checked = True
                        radApplyOnFirstTax.Checked = False
                    Else
                        radApplyOnItems.Checked = False
                        radApplyOnFirstTax.Checked = True
                    End If
                Else
                    radApplyOnItems.Checked = False
                    radApplyOnFirstTax.Checked = True
                End If

                ' Concatenating with an empty string turns a null name into an empty string.
                txtTax1Name.Text = "" & dr.Item("Tax1Name")

                ' Converts the stored fraction to a percentage: 0.5 shows as 50. A null rate
                ' converts to an empty string, which Val reads as 0.
                txtTax1Rate.Text = (Val(Convert.ToString(dr.Item("Tax1Rate"), System.Globalization.CultureInfo.InvariantCulture)) * 100).ToString(System.Globalization.CultureInfo.InvariantCulture)
                ' Depends on the Enable/Disable call above, so the second tax only fills when two
                ' levels are active.
                If txtTax2Name.Enabled = True Then
                    txtTax2Name.Text = "" & dr.Item("Tax2Name")
                Else
                    txtTax2Name.Text = ""
                End If
                If txtTax2Rate.Enabled = True Then
                    txtTax2Rate.Text = (Val(Convert.ToString(dr.Item("Tax2Rate"), System.Globalization.CultureInfo.InvariantCulture)) * 100).ToString(System.Globalization.CultureInfo.InvariantCulture)
                Else
                    txtTax2Rate.Text = ""
                End If

            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            ' Errors are only logged. The form stays open with whatever fields were filled before
            ' the failure.
            Call LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub txtTax1Rate_LostFocus()
        Me.txtTax1Rate.Text = Math.Round(Val(txtTax1Rate.Text), 3)
    End Sub
    Private Sub txtTax2Rate_LostFocus()
        Me.txtTax2Rate.Text = Math.Round(Val(txtTax2Rate.Text), 3)
    End Sub
    Private Sub WriteData()
        strPublicProcedureName = MethodBase.GetCurrentMethod.Name
        Dim intTwoLevelsTaxation As Integer = 0
        If rad1LevelTaxation.Checked = True Then
            intTwoLevelsTaxation = 0
        Else
            intTwoLevelsTaxation = 1
        End If
        ' 0 means the second tax applies to items and 1 means it applies on the first tax,
        ' matching how ReadData reads the column.
        Dim bytSecondTaxApplyOnFirstTax As Integer
        If radApplyOnItems.Checked = True Then
            bytSecondTaxApplyOnFirstTax = 0
        Else
            bytSecondTaxApplyOnFirstTax = 1
        End If
        ' There is no WHERE clause, so every row of SettingsMain receives these values.
        strSQL = "Update SettingsMain SET "
        ' The Tax 2 columns are written in both modes.
        strSQL = strSQL & "TwoLevelsTaxation=" & intTwoLevelsTaxation & ", "
        strSQL = strSQL & "SecondTaxApplyOnFirstTax=" & bytSecondTaxApplyOnFirstTax & ", "
        ' Doubling apostrophes keeps a name such as O'Neil from ending the SQL string literal.
        strSQL = strSQL & "Tax1Name='" & Replace(txtTax1Name.Text, "'", "''") & "', "
        strSQL = strSQL & "Tax2Name='" & Replace(txtTax2Name.Text, "'", "''") & "', "
        ' Reverses ReadData's scaling: 50 is saved as 0.5. Val reads only a leading number, so
        ' text such as "abc" saves 0.
        strSQL = strSQL & "Tax1Rate=" & (Val(txtTax1Rate.Text) * 0.01).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", "
        strSQL = strSQL & "Tax2Rate=" & (Val(txtTax2Rate.Text) * 0.01).ToString(System.Globalization.CultureInfo.InvariantCulture) & " "
        Call RunSQL(strSQL, Me.Name.ToString & ":" & MethodBase.GetCurrentMethod.Name)
    End Sub
    Private Sub Enable2LevelsTaxation()

        lblTax2Name.Enabled = True
        txtTax2Name.Enabled = True
        lblTax2Rate2.Enabled = True
        txtTax2Rate.Enabled = True
        lblTax2Rate2.Enabled = True
        radApplyOnItems.Enabled = True
        radApplyOnFirstTax.Enabled = True
    End Sub

    Private Sub Disable2LevelsTaxation()
        lblTax2Name.Enabled = False
        txtTax2Name.Enabled = False
        lblTax2Rate2.Enabled = False
        txtTax2Rate.Enabled = False
        txtTax2Rate.Enabled = False
        lblTax2Rate2.Enabled = False
        radApplyOnItems.Enabled = False
        radApplyOnFirstTax.Enabled = False
    End Sub
    ''' <summary>
    ''' Only names longer than 10 characters fail. Checking stops at the first failure, after one
    ''' message, and empty names pass.
    ''' </summary>
    Private Sub Validations()
        booPassValidations = True
        If txtTax1Name.Text <> "" Then
            If Len(txtTax1Name.Text) > 10 Then
                booPassValidations = False
                MsgBox("Tax 1 Name must be less than 10 characters.")
                Exit Sub
            End If
        End If
        If txtTax2Name.Text <> "" Then
            If Len(txtTax2Name.Text) > 10 Then
                booPassValidations = False
                MsgBox("Tax 2 Name must be less than 10 characters.")
                Exit Sub
            Else

            End If
        Else
        End If


    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Fires both when this radio is checked and when it is unchecked.
    ''' </summary>
    Private Sub rad1LevelTaxation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad1LevelTaxation.CheckedChanged
        Disable2LevelsTaxation()
    End Sub

    Private Sub rad2LevelsTaxation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad2LevelsTaxation.CheckedChanged
        Enable2LevelsTaxation()
    End Sub

    ''' <summary>
    ''' A failed validation leaves the form open and writes nothing.
    ''' </summary>
    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Call Validations()
        If booPassValidations = True Then
            Call WriteData()
            Close()
        End If
    End Sub

    Private Sub txtTax1Name_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTax1Name.LostFocus
        ' Trims surrounding spaces, so they are neither saved nor counted by Validations once
        ' focus has left the box.
        Me.txtTax1Name.Text = Trim(txtTax1Name.Text)
    End Sub

    Private Sub txtTax2Name_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTax2Name.LostFocus
        Me.txtTax2Name.Text = Trim(txtTax2Name.Text)
    End Sub
End Class
