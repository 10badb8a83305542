''' <summary>
''' Edits or adds one service category, holding its name and display color. On load, it reads the
''' main form's strButtonClicked: for "Edit" it copies the selected ID from the main form and loads
''' the row, and for anything else it takes an ID from GetMainID. Saving runs Validations and then
''' WriteData, which only issues UPDATE statements keyed on intCategoryID and copies the color to
''' service items, service packages and appointments. Every close clears the fields, removes blank
''' records through the main form and reloads its list for the current AppID. intColor is set by
''' ReadData or the color dialog and read by WriteData.
''' </summary>
Public Class frmServiceCategoriesMod

    ''' <summary>
    ''' Row ID that every WHERE clause in WriteData uses.
    ''' </summary>
    Public intCategoryID As Integer
    ''' <summary>
    ''' Color as an ARGB integer; it stays 0 on Add unless a color is picked.
    ''' </summary>
    Public intColor As Integer

    ''' <summary>
    ''' Set by Validations; the save button stops when this is False.
    ''' </summary>
    Private booPassValidations As Boolean
    Private strSQL As String
    Private intPreferredEmployee As Integer

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub ClearFields()
        txtCategoryName.Text = ""
        PictureBox1.BackColor = Color.White
    End Sub

    Private Sub frmServiceCategoriesMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ClearFields()
        ' Runs on every close, including Escape and after saving, so the main list is refreshed
        ' each time.
        frmServiceCategoriesMain.DeleteBlankRecords()
        frmServiceCategoriesMain.strSQL = "select ID, CategoryName from ServiceCategoriesMain where AppID LIKE '%" & strPublicAppID & "%' order by CategoryName"
        frmServiceCategoriesMain.FillListBox()
    End Sub

    Private Sub frmServiceCategoriesMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pressing Escape triggers btnClose, which closes the form.
        Me.CancelButton = Me.btnClose
        ' The comparison is exact, so any other value, including an empty string, takes the Add
        ' path.
        If frmServiceCategoriesMain.strButtonClicked = "Edit" Then
            Me.Text = "Edit Service Category"
            intCategoryID = frmServiceCategoriesMain.intCategoryID
            ReadData()
        Else
            Me.Text = "Add Service Category"
            intCategoryID = GetMainID("ServiceCategoriesMain", "CategoryName")
        End If
    End Sub

    Private Sub ReadData()
        Try
            Dim strSQL As String
            ' Reads the main form's ID directly; Load has already copied the same value into
            ' intCategoryID.
            strSQL = "SELECT * from ServiceCategoriesMain where ID=" & frmServiceCategoriesMain.intCategoryID
            Dim DatabaseConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            DatabaseConnection.Open()
            Dim myCommand As SqlServerCe.SqlCeCommand = New SqlServerCe.SqlCeCommand(strSQL, DatabaseConnection)
            Dim myDataReader As SqlServerCe.SqlCeDataReader = myCommand.ExecuteReader()
            Dim strMessage As String = ""
            If myDataReader.Read Then
                ' Concatenating with "" turns a DBNull name into an empty string.
                txtCategoryName.Text = "" & myDataReader.Item("CategoryName")
                ' Keeping the stored color here means saving without picking a new color writes
                ' the same value back.
                intColor = myDataReader.Item("Color")
                PictureBox1.BackColor = Color.FromArgb(myDataReader.Item("Color"))
            End If
            myDataReader.Close()
            DatabaseConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            ' Errors are logged only, and the form stays open with empty fields.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnShowSavedColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim strSQL As String
            strSQL = "select ID, Color from ServiceCategoriesMain where ID =" & intCategoryID
            Dim DatabaseConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            DatabaseConnection.Open()
            Dim myCommand As SqlServerCe.SqlCeCommand = New SqlServerCe.SqlCeCommand(strSQL, DatabaseConnection)
            Dim myDataReader As SqlServerCe.SqlCeDataReader = myCommand.ExecuteReader()
            If myDataReader.Read Then
                ' A stored value of zero or below is shown as white.
                If myDataReader.Item("Color") > 0 Then
                    PictureBox1.BackColor = Color.FromArgb(myDataReader.Item("Color"))
                Else
                    PictureBox1.BackColor = Color.White
                End If
            End If
            myDataReader.Close()
            DatabaseConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(strPublicProcedureName & ": " & ex.Message & " ")
        End Try


    End Sub

    Private Sub btnChooseNewColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChooseNewColor.Click
        ' Cancelling the dialog leaves intColor and the preview unchanged.
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        ' ToArgb packs alpha, red, green and blue into one Integer, so opaque red (&HFFFF0000)
        ' becomes -65536.
        intColor = ColorDialog1.Color.ToArgb
        PictureBox1.BackColor = Color.FromArgb(intColor)
    End Sub

    Private Sub btnSaveAndCLose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndCLose.Click
        Validations()
        If booPassValidations = False Then
            Exit Sub
        End If
        WriteData()
        Me.Close()
    End Sub

    Private Sub Validations()
        booPassValidations = True
        ' Only Add checks for duplicates, so renaming during Edit is not checked.
        If frmServiceCategoriesMain.strButtonClicked = "Add" Then
            Try
                Dim strSQL As String
                ' The LIKE pattern matches any AppID that contains the current ID anywhere in it.
                strSQL = "select ID, CategoryName from ServiceCategoriesMain where CategoryName=@CategoryName and AppID LIKE '%" & strPublicAppID & "%'"
                Dim DatabaseConnection As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
                DatabaseConnection.Open()
                Dim myCommand As SqlServerCe.SqlCeCommand = New SqlServerCe.SqlCeCommand(strSQL, DatabaseConnection)
                myCommand.Parameters.AddWithValue("@CategoryName", txtCategoryName.Text)
                Dim myDataReader As SqlServerCe.SqlCeDataReader = myCommand.ExecuteReader()
                ' Any row with the same name fails validation, and the form stays open.
                If myDataReader.Read Then
                    booPassValidations = False
                    MsgBox("Invalid category.")
                    myDataReader.Close()
                    DatabaseConnection.Close()
                    Exit Sub
                End If
                myDataReader.Close()
                DatabaseConnection.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
                LogError(strPublicProcedureName & ": " & ex.Message & " ")
            End Try

        End If
    End Sub

    Private Sub WriteData()

        strSQL = "Update ServiceCategoriesMain SET "
        ' Single quotes are doubled, so Men's Cuts is written as 'Men''s Cuts'.
        strSQL = strSQL & "CategoryName = '" & txtCategoryName.Text.Replace("'", "''") & "',"
        strSQL = strSQL & "Color = " & intColor & ", "
        strSQL += "AppID ='" & WriteAppID("ServiceCategoriesMain", intCategoryID) & "' "
        strSQL = strSQL & " where ID=" & intCategoryID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        PauseTime(1)

        strSQL = "Update ItemsMainSalon SET "
        ' The column name is built from the app initials; for example, XY gives
        ' AppointmentsXYColor.
        strSQL &= "Appointments" & strPublicAppInitials & "Color=" & intColor & " "
        ' Services are linked to the category by CategoryID.
        strSQL &= "where ItemType='Services' and AppID LIKE '%" & strPublicAppID & "%' and CategoryID=" & intCategoryID & ""
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

        strSQL = "Update ItemsMainSalon SET "
        strSQL &= "Appointments" & strPublicAppInitials & "Color=" & intColor & " "
        ' Packages are matched on the category name as it is now entered, not on the ID.
        strSQL &= "where AppID LIKE '%" & strPublicAppID & "%' and Category='" & txtCategoryName.Text.Replace("'", "''") & "' and ItemType='Service Packages'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

        ' The table name also depends on the initials, for example XYAppointmentsMain, and every
        ' appointment with this ServiceCategoryID gets the new cell color.
        strSQL = "Update " & strPublicAppInitials & "AppointmentsMain SET "
        strSQL = strSQL & "CellColor=" & intColor & " "
        strSQL = strSQL & "where ServiceCategoryID=" & intCategoryID & ""
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

    End Sub

End Class
