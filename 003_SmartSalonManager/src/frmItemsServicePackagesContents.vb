''' <summary>
''' Lets the user view, add and remove the services in one service package, where the package is the
''' item whose ID frmItemsServicePackagesMod holds in intItemID. On load the category and service
''' combo boxes are filled and the list is built. PopulateGrid drops and recreates a per-login
''' scratch table, copies the package's ServicePackagesContents rows into it with each service's
''' name, and loads ListBox1 from it sorted by name. Add runs Validations, which turns the typed
''' service name into intServiceID, then WriteData inserts the link and the list is rebuilt. Delete
''' removes the selected service from the package and rebuilds the list, and closing clears the
''' combos and may enable Save on the parent form.
''' </summary>
Public Class frmItemsServicePackagesContents
    Dim strButtonClicked As String
    Dim strItemType As String
    Dim strServiceID As String
    ''' <summary>
    ''' Scratch text for queries, shared by the whole form; each method that runs a query assigns it
    ''' first, so no value is meant to carry from one method into another.
    ''' </summary>
    Dim strSQL As String
    Dim booPassValidations As Boolean
    Dim booGridClicked As Boolean
    Dim booLinkedToRecords As Boolean
    ''' <summary>
    ''' Set by a successful Add and read only while closing, to decide whether the parent's Save
    ''' button is enabled; nothing shown resets it to False.
    ''' </summary>
    Dim booItemAdded As Boolean
    Dim sinPartPrice As Single
    ''' <summary>
    ''' The package being edited, copied from the parent form at load; WriteData, the duplicate
    ''' check in Validations and PopulateTempTable all insert or filter with it.
    ''' </summary>
    Dim intMainItemID As Integer
    Dim intServiceID As Integer
    Private Sub frmItemsServicePackagesContents_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ClearFields()
        ' This only enables the button: if nothing was added, the parent's Save button keeps
        ' whatever state it already had.
        If booItemAdded Then
            frmItemsServicePackagesMod.btnSave.Enabled = True
        End If
    End Sub
    Private Sub ClearFields()
        cmbCategory.Text = ""
        cmbService.Text = ""
    End Sub

    Private Sub frmItemsServicePackagesContents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pressing Esc then closes the form through btnClose.
        Me.CancelButton = btnClose
        ' Must be set before PopulateGrid runs, because PopulateTempTable selects the package's
        ' rows by this ID.
        intMainItemID = frmItemsServicePackagesMod.intItemID
        Me.Text = "Edit Items in Service Package"
        strSQL = "select * from ServicePackageContents where ServicePackID =" & frmItemsServicePackagesMod.intItemID
        PopulateCombos()
        PopulateGrid()
    End Sub

    Private Sub btnClose_Click() Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub PopulateGrid()
        ' The table name ends in the login ID, so login 7 uses tmpServicePackageItems7 and each
        ' login builds its own copy. Dropping it first lets CREATE TABLE succeed on every rebuild.
        ' The table must exist before PopulateTempTable inserts into it, and it must be filled
        ' before FillListBox reads it, so these three steps must stay in this order.
        PublicDropTable("tmpServicePackageItems" & strPublicLoginID)
        CreateTable()
        PopulateTempTable()
        FillListBox()
    End Sub

    Private Sub btnDelete_Click()
        If Not (booGridClicked) Then
            MsgBox("Please select an item to delete by clicking on it.", MsgBoxStyle.Information)
            Exit Sub
        End If
        strButtonClicked = "Delete"
        Dim strMyMsg As String = ""
        Dim result As DialogResult = MessageBox.Show(strMyMsg, "", MessageBoxButtons.YesNo)
        If result.Equals(DialogResult.Yes) Then
            strSQL = "DELETE from ServicePackagesContents where ID=" & intServiceID
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
            PauseTime(0)
        End If
    End Sub

    ''' <summary>
    ''' Each entry pairs ItemID (the ServiceID) with ItemName. Delete removes the service of the
    ''' selected entry.
    ''' </summary>
    Private Sub FillListBox()
        Dim cmd As SqlServerCe.SqlCeCommand
        ' Cleared first, so a rebuild after Add or Delete replaces the list rather than appending
        ' to it.
        ListBox1.Items.Clear()
        Try
            strSQL = "select * from tmpServicePackageItems" & strPublicLoginID & " order by ItemName"
            Dim conn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, conn)
            Dim dr As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
            While dr.Read
                ListBox1.Items.Add(New VDPair(dr.Item("ItemID"), dr.Item("ItemName")))
            End While
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            ' A failure is only logged; the list keeps whatever entries were added before the
            ' error.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub cmbCategory_LostFocus()
        Dim cmd As SqlServerCe.SqlCeCommand
        cmbService.Items.Clear()
        Try
            ' Lists only services whose Category equals the category text exactly. The text goes
            ' in as a parameter, and each match becomes a VDPair of ID and name in cmbService.
            strSQL = "select ID, ItemName from ItemsMainSalon where Category = @Category and ItemType='Services'"
            Dim conn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, conn)
            cmd.Parameters.AddWithValue("@Category", cmbCategory.Text)
            Dim dr As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
            cmbService.Items.Clear()
            While dr.Read
                cmbService.Items.Add(New VDPair(dr.Item("ID"), dr.Item("ItemName")))
            End While
            dr.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub cmbService_GotFocus()
    End Sub

    ''' <summary>
    ''' Assumes Validations has just passed. intServiceID holds the ID it found for the name in
    ''' cmbService.
    ''' </summary>
    Private Sub WriteData()
        strSQL = "Insert into ServicePackagesContents ("
        strSQL = strSQL & "ServicePackageID,"
        strSQL = strSQL & "ServiceID"
        strSQL = strSQL & ") Values ( "
        ' With package 12 and service 5 this builds: Insert into ServicePackagesContents
        ' (ServicePackageID,ServiceID) Values ( 12,'5').
        strSQL = strSQL & "" & intMainItemID & ","
        strSQL = strSQL & "'" & intServiceID & "')"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub
    ''' <summary>
    ''' booPassValidations ends False on a blank service, a name not found among
    ''' ItemType='Services', a duplicate, or an error in either check. btnAdd_Click writes nothing
    ''' then.
    ''' </summary>
    Private Sub Validations()
        ' Starts True, so only a failed check below can turn it False.
        booPassValidations = True
        If cmbService.Text = "" Then
            MsgBox("Please choose a Service.", MsgBoxStyle.Information)
            booPassValidations = False
            Exit Sub
        End If
        Try
            strSQL = "select ID, ItemName from ItemsMainSalon where ItemName = @ItemName and ItemType='Services'"
            Dim objconn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objconn.Open()
            Dim objcmd As New SqlServerCe.SqlCeCommand(strSQL, objconn)
            objcmd.Parameters.AddWithValue("@ItemName", cmbService.Text)
            Dim mydatareader As SqlServerCe.SqlCeDataReader = objcmd.ExecuteReader
            If Not mydatareader.Read Then
                MsgBox("Invalid Service Name.", MsgBoxStyle.Information)
                booPassValidations = False
                Exit Sub
            End If
            ' Only the first matching row is read, so if two services share a name, the ID of
            ' whichever row the reader returns first is used.
            intServiceID = mydatareader.Item("ID")
            mydatareader.Close()
            objconn.Close()
        Catch ex As Exception
            ' An error here leaves intServiceID as it was. The flag is False, though, so
            ' btnAdd_Click writes nothing with it.
            booPassValidations = False
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        Try
            ' The duplicate check uses the ID just found for the name, and looks only in this
            ' package.
            strSQL = "select ID, ServiceID from ServicePackagesContents where ServicePackageID = @ServicePackageID and ServiceID = " & intServiceID
            Dim objconn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            objconn.Open()
            Dim objcmd As New SqlServerCe.SqlCeCommand(strSQL, objconn)
            objcmd.Parameters.AddWithValue("@ServicePackageID", intMainItemID)
            Dim mydatareader As SqlServerCe.SqlCeDataReader = objcmd.ExecuteReader
            If mydatareader.Read Then
                MsgBox("Duplicate Service.", MsgBoxStyle.Information)
                booPassValidations = False
                Exit Sub
            End If
            mydatareader.Close()
            objconn.Close()
        Catch ex As Exception
            booPassValidations = False
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub PopulateCombos()
        cmbCategory.Items.Clear()
        Dim cmd As SqlServerCe.SqlCeCommand
        Dim mydatareader As SqlServerCe.SqlCeDataReader
        Try
            strSQL = "SELECT Category FROM ItemsMainSalon where ItemType='Services' and ItemType='Service Packages' order by Category"
            Dim conn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conn.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, conn)
            mydatareader = cmd.ExecuteReader
            ' When the category query returns no row, the Else branch fills cmbService directly
            ' with every service, ordered by name, as VDPair(ID, ItemName).
            If mydatareader.Read Then
                While mydatareader.Read
                    cmbCategory.Items.Add(mydatareader.Item("Category"))
                End While
            Else
                cmbService.Items.Clear()
                Dim dbConnection As SqlServerCe.SqlCeConnection
                Dim cmd1 As SqlServerCe.SqlCeCommand
                Dim strCommand As Object
                Dim mydatareader1 As SqlServerCe.SqlCeDataReader
                Try
                    strCommand = "SELECT ID, ItemName FROM ItemsMainSalon where ItemType='Services' order by ItemName"
                    dbConnection = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
                    dbConnection.Open()
                    cmd1 = New SqlServerCe.SqlCeCommand(strCommand, dbConnection)
                    mydatareader1 = cmd1.ExecuteReader
                    While mydatareader1.Read
                        cmbService.Items.Add(New VDPair(mydatareader1.Item("ID"), mydatareader1.Item("ItemName")))
                    End While
                    mydatareader1.Close()
                    dbConnection.Close()
                Catch ex As Exception
                    strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try
            End If
            ' Closes the outer reader and connection after either branch; the Else branch opens
            ' and closes its own connection.
            mydatareader.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub


    ''' <summary>
    ''' Fills cmbService with services as VDPair(ID, ItemName), ordered by name. If the category
    ''' text is blank after trimming, every service is listed; otherwise only those whose Category
    ''' equals that text.
    ''' </summary>
    Private Sub PopulateServicesDescription()
        cmbService.Items.Clear()
        If Trim(cmbCategory.Text) = "" Then
            Try
                strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='Services' order by ItemName"
                Dim conn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
                conn.Open()
                Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, conn)
                Dim mydatareader As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
                cmbService.Items.Clear()
                While mydatareader.Read
                    cmbService.Items.Add(New VDPair(mydatareader.Item("ID"), mydatareader.Item("ItemName")))
                End While
                mydatareader.Close()
                conn.Close()
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
            ' Stops here so the category-filtered query below does not also run for a blank
            ' category.
            Exit Sub
        End If
        cmbService.Items.Clear()
        Try
            strSQL = "select ID, ItemName from ItemsMainSalon where Category=@Category and ItemType='Services' order by ItemName"
            Dim conn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, conn)
            cmd.Parameters.AddWithValue("@Category", cmbCategory.Text)
            Dim mydatareader As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
            cmbService.Items.Clear()
            While mydatareader.Read
                cmbService.Items.Add(New VDPair(mydatareader.Item("ID"), mydatareader.Item("ItemName")))
            End While
            mydatareader.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub cmbService_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbService.LostFocus
        ' Trimmed because Validations looks the name up by exact equality, so " Haircut " becomes
        ' "Haircut" before it is matched.
        cmbService.Text = Trim(cmbService.Text)
    End Sub

    Private Sub cmbService_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbService.SelectedIndexChanged
        ' intServiceID is shared with ListBox1_SelectedIndexChanged. Add takes the ID of the name
        ' in the box from Validations, and Delete the ID of the line selected in ListBox1. Only a
        ' positive ID sets booGridClicked.
        intServiceID = CType(cmbService.SelectedItem, VDPair).Value
        If intServiceID > 0 Then
            booGridClicked = True
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Order matters: Validations sets both booPassValidations and intServiceID, and WriteData
        ' inserts with that intServiceID, so WriteData must only run right after Validations has
        ' passed.
        Validations()
        If booPassValidations = True Then
            WriteData()
            booItemAdded = True
            ' Rebuilds the scratch table and the list so the newly linked service appears in
            ' ListBox1.
            PopulateGrid()
        End If
    End Sub
    Private Sub CreateTable()
        ' ItemID receives the ServiceID and ItemName the looked-up name. ID is an identity column
        ' that numbers the rows, and FillListBox does not use it.
        strSQL = "CREATE TABLE tmpServicePackageItems" & strPublicLoginID & " ("
        strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "
        strSQL = strSQL & "ItemID int,"
        strSQL = strSQL & "ItemName nvarchar(50))"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub PopulateTempTable()
        Try
            strSQL = "select * from ServicePackagesContents where ServicePackageID= " & intMainItemID
            Dim conn As New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            conn.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand(strSQL, conn)
            Dim mydatareader As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
            Dim cn As SqlServerCe.SqlCeConnection
            ' Each insert uses a second connection, cn, because the outer reader still holds the
            ' first connection open while it loops.
            While mydatareader.Read
                Try
                    cn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
                    Dim strQuery As String = "Insert into tmpServicePackageItems" & strPublicLoginID & " ("
                    strQuery = strQuery & "ItemID,"
                    strQuery = strQuery & "ItemName"
                    strQuery = strQuery & ") Values ( "
                    ' ServiceID is joined into the text as a number, while the name goes in as the
                    ' @ItemName parameter. The "" & prefix turns whatever GetServiceName returns
                    ' into a string.
                    strQuery += "" & mydatareader.Item("ServiceID") & ","
                    strQuery += "@ItemName)"
                    Dim cmd1 As SqlServerCe.SqlCeCommand = New SqlServerCe.SqlCeCommand(strQuery, cn)
                    cmd1.Parameters.AddWithValue("@ItemName", "" & GetServiceName(mydatareader.Item("ServiceID")))
                    cn.Open()
                    cmd1.ExecuteNonQuery()
                    cn.Close()
                Catch ex As Exception
                    strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try
            End While
            mydatareader.Close()
            conn.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' ListBox1.Text shows the selected name in the prompt. It is empty if nothing is selected,
        ' and Yes then deletes nothing.
        Dim strMsg As String = "Delete Item " & ListBox1.Text & "?" & vbCrLf
        Dim result As DialogResult = MessageBox.Show(strMsg, "", MessageBoxButtons.YesNo)
        If result.Equals(DialogResult.Yes) And ListBox1.SelectedIndex >= 0 Then
            ' Removes every row linking this package to the selected service, so repeated entries
            ' of the same service all go at once.
            strSQL = "DELETE from ServicePackagesContents where ServicePackageID=" & frmItemsServicePackagesMod.intItemID & " and ServiceID = " & CType(ListBox1.SelectedItem, VDPair).Value
            ' With package 12 and the selected service 5, this runs: DELETE from
            ' ServicePackagesContents where ServicePackageID=12 and ServiceID = 5.
            RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
            PauseTime(0)
            ' Rebuilds the scratch table and list so the removed service disappears from ListBox1.
            PopulateGrid()
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' When nothing is selected, SelectedItem is Nothing and reading Value throws. The
            ' empty Catch ignores that, leaving intServiceID and booGridClicked as they were.
            intServiceID = CType(ListBox1.SelectedItem, VDPair).Value
            If intServiceID > 0 Then
                booGridClicked = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
