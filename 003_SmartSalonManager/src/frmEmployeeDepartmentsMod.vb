' Adds or edits one DepartmentsMain row and works closely with frmEmployeesDepartmentsMain, which
' shares its button choice, department ID, query text and list-refresh methods. On load, "Edit"
' mode loads the chosen department's name, and any other mode gets a new ID from GetMainID and
' writes it back to the main form. Save checks the name, then writes it and the AppId with an
' UPDATE on that ID. Every close removes blank records and reloads the main list, filtered by the
' current app ID.
Imports System.Data.SqlServerCe
Public Class frmEmployeeDepartmentsMod
    ''' <summary>
    ''' Set by Validations and read by the save handler, so it is meaningful only right after
    ''' Validations runs.
    ''' </summary>
    Dim booPassValidations As Boolean
    Public strImageName, strContactPhone As String
    Dim intdepartmentid As Integer
    Dim strSQL As String
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    Private Sub frmEmployeeDepartmentsMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing runs on cancel too, so a row started in Add mode but never named is cleared here
        ' before the list is rebuilt.
        frmEmployeesDepartmentsMain.DeleteBlankRecords()
        ' The main form's query is set before FillListBox so the list shows only departments whose
        ' AppID contains the current app ID.
        frmEmployeesDepartmentsMain.strSQL = "select ID, DepartmentName from DepartmentsMain where AppID LIKE '%" & strPublicAppID & "%' order by DepartmentName"
        frmEmployeesDepartmentsMain.FillListBox()
    End Sub

    Private Sub frmEmployeeDepartmentsMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose

        frmEmployeesDepartmentsMain.DeleteBlankRecords()

        If frmEmployeesDepartmentsMain.strButtonClicked = "Edit" Then
            Me.Text = "Edit Department"
            If frmEmployeesDepartmentsMain.strButtonClicked = "Edit" Then
                intdepartmentid = frmEmployeesDepartmentsMain.intDepartmentID
                ReadData()
            End If
        Else
            Me.Text = "Add Department"
            ' WriteData issues only an UPDATE, so saving in Add mode depends on this ID matching a
            ' row that already exists.
            frmEmployeesDepartmentsMain.intDepartmentID = CInt(GetMainID("DepartmentsMain", "DepartmentName"))
            intdepartmentid = frmEmployeesDepartmentsMain.intDepartmentID
        End If


        ' The save button follows frmEmployeesMod's permission flag, not any state of this form.
        If frmEmployeesMod.booAllowModify = False Then
            btnSaveAndClose.Enabled = False
        End If
    End Sub

    Private Sub ReadData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try

            strSQL = "SELECT * from DepartmentsMain where ID=" & CStr(intdepartmentid)

            Using cn As New SqlCeConnection(strPublicConnectionString)
            cn.Open()
            Dim cmd As New SqlCeCommand(strSQL, cn)
            Using dr As SqlCeDataReader = cmd.ExecuteReader

            ' If no row matches, the text box keeps its current text, and prefixing "" turns a
            ' null name into an empty string.
            If dr.Read Then
                txtDepartmentName.Text = "" & dr("DepartmentName")
            End If
            dr.Close()
            End Using
            cn.Close()
            End Using
        Catch ex As Exception
            ' Failures are logged with the form and procedure name, and no message is shown to the
            ' user.
            LogError(String.Concat(Me.Name.ToString, ": ", strPublicProcedureName, ": ", ex.Message, " "))
        End Try

    End Sub

    Private Sub Validations()
        booPassValidations = True
        ' A name made only of spaces also fails, because Trim reduces it to "".
        If Trim(txtDepartmentName.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Department Name.", vbOKOnly + MsgBoxStyle.Information)
        Else


        End If
    End Sub

    Private Sub WriteData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        strSQL = "Update DepartmentsMain SET "
        ' Single quotes are doubled, so a name such as O'Neil stays inside the SQL string literal.
        strSQL = strSQL & "DepartmentName='" & Replace(txtDepartmentName.Text, "'", "''") & "', "
        ' AppId is recomputed by WriteAppID for this row on every save.
        strSQL += "AppId='" & WriteAppID("DepartmentsMain", intdepartmentid) & "' "
        strSQL = strSQL & "where ID=" & CStr(intdepartmentid)
        RunSQL(strSQL, String.Concat(Me.Name.ToString & ":", System.Reflection.MethodBase.GetCurrentMethod().Name))

    End Sub

    Private Sub ClearFields()

        txtDepartmentName.Text = ""

    End Sub

    Private Sub btnClose_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()

        ' If validation fails, the form stays open after the message. Otherwise closing also fires
        ' FormClosing, which refreshes the list again.
        If booPassValidations = True Then
            WriteData()
            ClearFields()
            frmEmployeesDepartmentsMain.FillListBox()
            Me.Close()
        End If
    End Sub
End Class
