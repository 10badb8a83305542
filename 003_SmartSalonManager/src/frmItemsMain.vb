' Lists the items of one type (strPublicItemType) from the ItemsMainSalon table in a SQL Server
' Compact database, lets the user filter them by name, and opens the add/edit dialog that matches
' that type. On load it first deletes rows named '*' plus the login ID, then fills both the list
' box and the find combo, and finally applies modify permissions unless the login is exempt.
' Selecting a row stores its ID and name in public fields and sets booGridClicked. Edit,
' double-click and Delete do nothing until that flag is set. Add, Find and Delete clear the flag
' again, so a stale ID is not reused.
Imports System.Data.SqlServerCe


Public Class frmItemsMain
    ''' <summary>
    ''' ID of the selected VDPair; DeleteItem builds its DELETE from this value.
    ''' </summary>
    Public intItemID As Integer
    Public strItemName As String
    ''' <summary>
    ''' Set to "Add", "Edit" or "Delete" just before the matching dialog or action runs.
    ''' </summary>
    Public strButtonClicked As String
    ''' <summary>
    ''' True only after a selection with a positive ID; guards Edit, double-click and Delete.
    ''' </summary>
    Public booGridClicked As Boolean
    ''' <summary>
    ''' Shared by the query builders below, so each one overwrites whatever the previous one left
    ''' here.
    ''' </summary>
    Public strSQL As String


    ''' <summary>
    ''' Empties the find text so the combo starts blank the next time the form is shown.
    ''' </summary>
    Private Sub frmItemsMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ClearFields()
    End Sub

    Private Sub ClearFields()
        cmbFind.Text = ""
    End Sub

    Private Sub frmItemsMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Width and height come from the global resize values rather than the designer size.
        Me.Size = New System.Drawing.Size(intPublicResizeWidth, intPublicResizeHeight)
        ' Sets the main form's caption, e.g. a type of "Products" ends with " - Products
        ' Maintenance".
        frmMain.Text = strPublicCaption & " - " & strPublicItemType & " Maintenance"
        ' Service categories only apply to services, so the button is shown for that type alone.
        If strPublicItemType = "Services" Then
            btnServiceCategories.Visible = True
        Else
            btnServiceCategories.Visible = False
        End If
        booGridClicked = False
        btnEdit.Enabled = False

        strPublicStartupDir = IO.Directory.GetCurrentDirectory


        booGridClicked = False
        ' Removes placeholder rows left under this login, then refills the list.
        DeleteBlankRecords()
        PauseTime(0)




        strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='" & strPublicItemType & "' order by ItemName"

        FillListBox()

        PopulateCombos()


        ' melraVio and admin skip the permission check, so Add and Delete keep their enabled
        ' state.
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            ' Can disable Add and Delete; Edit is left as it is.
            ValidateSecurity()
        End If


    End Sub
    ''' <summary>
    ''' Rebuilds the list from the database, one VDPair(ID, ItemName) per row, ordered by name.
    ''' Errors are logged with whatever strPublicProcedureName currently holds, because this method
    ''' does not set it.
    ''' </summary>
    Public Sub FillListBox()
        ListBox1.Items.Clear()
        Dim myConnection As SqlCeConnection
        Dim myCommand As SqlCeCommand
        Dim myReader As SqlCeDataReader

        Try

            strSQL = "select ID, ItemName from ItemsMainSalon where ItemType=@ItemType order by ItemName"

            myConnection = New SqlCeConnection(strPublicConnectionString)
            myConnection.Open()

            myCommand = New SqlCeCommand(strSQL, myConnection)
            ' A Nothing item type is sent as an empty string, so the parameter always has a value.
            myCommand.Parameters.AddWithValue("@ItemType", If(strPublicItemType, ""))
            myReader = myCommand.ExecuteReader()

            While (myReader.Read())

                ListBox1.Items.Add(New VDPair(myReader("ID"), myReader("ItemName")))

            End While
            myReader.Close()
            myConnection.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            ' The Finally block disposes whatever was created, so a failure while opening or
            ' reading does not leave the connection open.
            If myReader IsNot Nothing Then myReader.Dispose()
            If myConnection IsNot Nothing Then myConnection.Dispose()
        End Try
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ' Ignored until a row with a positive ID has been selected.
        If booGridClicked = False Then Exit Sub

        strButtonClicked = "Edit"
        ' Each type has its own dialog; any type other than these three uses frmItemsMod.
        If strPublicItemType = "Services" Then
            frmItemsServicesMod.ShowDialog()
        ElseIf strPublicItemType = "Service Packages" Then
            frmItemsServicePackagesMod.ShowDialog()
        ElseIf strPublicItemType = "Products" Then
            frmItemsProductsMod.ShowDialog()
        Else
            frmItemsMod.ShowDialog()
        End If

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        Try
            ' When nothing is selected, reading Value fails and the Catch exits, leaving the
            ' previous ID and flag untouched.
            intItemID = CType(ListBox1.SelectedItem, VDPair).Value


            strItemName = ListBox1.Text
            ' Rows with an ID of zero or less never enable Edit.
            If intItemID > 0 Then
                booGridClicked = True
                btnEdit.Enabled = True
            End If


        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Public Sub DeleteBlankRecords()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        ' Matches names that are exactly '*' followed by the login ID, e.g. login admin deletes
        ' rows named '*admin'. Doubling single quotes keeps an apostrophe in the ID from ending
        ' the SQL literal.
        strSQL = "DELETE from ItemsMainSalon where ItemName='*" & Replace(strPublicLoginID, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
        PauseTime(0)

        FillListBox()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Clears the selection gate so Edit cannot act on an ID chosen before the add.
        booGridClicked = False
        btnEdit.Enabled = False

        strButtonClicked = "Add"
        If strPublicItemType = "Services" Then
            frmItemsServicesMod.ShowDialog()
        ElseIf strPublicItemType = "Service Packages" Then
            frmItemsServicePackagesMod.ShowDialog()
        ElseIf strPublicItemType = "Products" Then
            frmItemsProductsMod.ShowDialog()
        Else
            frmItemsMod.ShowDialog()
        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If booGridClicked = False Then Exit Sub
        strButtonClicked = "Edit"
        If strPublicItemType = "Services" Then
            frmItemsServicesMod.ShowDialog()
        ElseIf strPublicItemType = "Service Packages" Then
            frmItemsServicePackagesMod.ShowDialog()
        ElseIf strPublicItemType = "Products" Then
            frmItemsProductsMod.ShowDialog()
        Else
            frmItemsMod.ShowDialog()
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim strBody As String
        Dim result As DialogResult
        If booGridClicked = False Then Exit Sub
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        If booGridClicked = False Then
            Exit Sub
        End If

        strButtonClicked = "Delete"

        ' The prompt shows the selected row's text, e.g. "Delete Item Haircut?".
        strBody = "Delete Item " & ListBox1.Text & "?" & vbCrLf

        result = MessageBox.Show(strBody, "", MessageBoxButtons.YesNo)
        If result.Equals(Windows.Forms.DialogResult.Yes) Then
            DeleteItem()
        End If

        ' Runs whether or not the user confirmed, so Edit and Delete need a fresh selection
        ' afterwards.
        booGridClicked = False
        btnEdit.Enabled = False

        FillListBox()
    End Sub
    Private Sub DeleteItem()
        ' The integer ID is concatenated directly into the SQL and removes only the row with that
        ' ID.
        strSQL = "DELETE from ItemsMainSalon where ID=" & intItemID
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
        PauseTime(0)

        FillListBox()
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    ''' <summary>
    ''' Loads the find combo with the same rows and order as FillListBox. The Using blocks dispose
    ''' the reader and connection even if an exception occurs.
    ''' </summary>
    Private Sub PopulateCombos()
        cmbFind.Items.Clear()

        Try

            ' This local variable shadows the field, so the shared strSQL is not changed here.
            Dim strSQL As String
            strSQL = "select ID, ItemName from ItemsMainSalon where ItemType=@ItemType order by ItemName"


            Using myConnection As New SqlCeConnection(strPublicConnectionString)
            myConnection.Open()
            Dim myCommand As New SqlCeCommand(strSQL, myConnection)
            myCommand.Parameters.AddWithValue("@ItemType", If(strPublicItemType, ""))
            Using myReader As SqlCeDataReader = myCommand.ExecuteReader()
            While (myReader.Read())


                cmbFind.Items.Add(New VDPair(myReader("ID"), myReader("ItemName")))

            End While
            myReader.Close()
            End Using
            myConnection.Close()
            End Using





        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        booGridClicked = False
        btnEdit.Enabled = False
        FillListBoxFind()
    End Sub

    ''' <summary>
    ''' Filters by a substring of the name within the current type. Results come back without an
    ''' ORDER BY, so their order is not guaranteed.
    ''' </summary>
    Private Sub FillListBoxFind()
        ListBox1.Items.Clear()

        Dim myConnection As SqlCeConnection
        Dim myCommand As SqlCeCommand
        Dim myReader As SqlCeDataReader

        Try

            strSQL = "select ID, ItemName from ItemsMainSalon where ItemName like @Find and ItemType=@ItemType"
            myConnection = New SqlCeConnection(strPublicConnectionString)
            myConnection.Open()

            myCommand = New SqlCeCommand(strSQL, myConnection)
            ' Wraps the text in wildcards, e.g. "cut" becomes "%cut%" and matches "Haircut". Any %
            ' or _ typed by the user also acts as a LIKE wildcard.
            myCommand.Parameters.AddWithValue("@Find", "%" & cmbFind.Text & "%")
            myCommand.Parameters.AddWithValue("@ItemType", If(strPublicItemType, ""))
            myReader = myCommand.ExecuteReader()

            While (myReader.Read())

                ListBox1.Items.Add(New VDPair(myReader("ID"), myReader("ItemName")))

            End While
            myReader.Close()
            myConnection.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        Finally
            If myReader IsNot Nothing Then myReader.Dispose()
            If myConnection IsNot Nothing Then myConnection.Dispose()
        End Try
    End Sub

    Private Sub btnServiceCategories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServiceCategories.Click
        frmServiceCategoriesMain.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads booPublicSecurityAllowModify after calling SecurityModifyCheck for the current item
    ''' type, and enables or disables Add and Delete together based on that flag.
    ''' </summary>
    Private Sub ValidateSecurity()
        'form allow access permission for type access that user currently has.
        'after main security func results, validate subsequently by user access
        SecurityModifyCheck(strPublicItemType)
        If booPublicSecurityAllowModify = True Then
            btnAdd.Enabled = True
            btnDelete.Enabled = True
        Else
            btnAdd.Enabled = False
            btnDelete.Enabled = False
        End If

    End Sub
End Class
