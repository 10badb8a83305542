' Lists stock items of type Products from a local SQL Server Compact table and lets the user find,
' add, edit or delete them, or open purchase orders. The radio buttons choose whether the Find
' combo lists names or item codes and whether the list is filtered by exact name, exact code, or
' not at all. SetupSQL writes the query into the shared strSQL field, and FillListBox runs it into
' ListBox1. Selecting a row stores its ID and text in public fields and sets booGridClicked, which
' the edit, double-click and delete paths require before opening frmItemsProductsMod or deleting.
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports ArdLib.IPAD
Imports System.Math
Public Class frmItemsProductsMain

    ''' <summary>
    ''' ID of the selected row, set by ListBox1_SelectedIndexChanged and used as the key by
    ''' DeleteItem.
    ''' </summary>
    Public intItemID As Integer
    Public strItemName As String
    ''' <summary>
    ''' Set to "Add", "Edit" or "Delete" just before the matching action, so it holds the mode while
    ''' the modal form is open.
    ''' </summary>
    Public strButtonClicked As String
    ''' <summary>
    ''' True only after a row with a positive ID has been selected; Add, Find and Delete clear it
    ''' again.
    ''' </summary>
    Public booGridClicked As Boolean
    Public strSQL As String

    Private Sub ClearFields()
        Me.cmbFind.Text = ""
    End Sub

    Private Sub frmItemsProductsMain_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' The size comes from the shared resize globals rather than the designer size.
        Me.Size = New System.Drawing.Size(intPublicResizeWidth, intPublicResizeHeight)

        ClearFields()

        frmMain.Text = (strPublicCaption & " - " & strPublicItemType & " Maintenance")

        booGridClicked = False
        Me.btnEdit.Enabled = False

        strPublicStartupDir = Directory.GetCurrentDirectory

        booGridClicked = False

        DeleteBlankRecords()

        PauseTime(0)

        FillListBox()

        PopulateCombos()

        ' Users other than the two login IDs named here get Add and Delete switched on or off by
        ' their modify rights.
        If strPublicLoginID <> "melraVio" And strPublicLoginID <> "admin" Then
            ValidateSecurity()
        End If

    End Sub

    ''' <summary>
    ''' Names and codes must match exactly, with quotes doubled for SQL, so O'Neil is sent as
    ''' 'O''Neil'. When All is checked, the Find text is ignored. The item type here is always
    ''' 'Products'.
    ''' </summary>
    Private Sub SetupSQL()
        If Me.radName.Checked Then
            strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='Products' and ItemName='" & Replace(Me.cmbFind.Text, "'", "''") & "' order by ItemName"
        ElseIf Me.radItemCode.Checked Then
            strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='Products' and ItemCode='" & Replace(Me.cmbFind.Text, "'", "''") & "' order by ItemName"
        Else
            strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='Products' order by ItemName"
        End If
    End Sub

    ''' <summary>
    ''' Each call clears the list first, so a failed query leaves it empty, and the error is logged
    ''' instead of raised.
    ''' </summary>
    Public Sub FillListBox()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        ' 1. Declare the Variables
        Dim CMD As SqlCeCommand
        Dim CON As SqlCeConnection
        Dim RS As SqlCeDataReader

        ' 2. List the SQL String
        SetupSQL()

        ' 3. Clear the List
        Me.ListBox1.Items.Clear()

        ' 4. Encapsulate the Code in a "Try Statement"
        Try
            ' 4a. Instantiate the Connection
            CON = New SqlCeConnection(strPublicConnectionString)

            ' 4b. Open the database Connection
            CON.Open()

            ' 4c. Instantiate the Command/Statement Object
            CMD = New SqlCeCommand(strSQL, CON)

            ' 4d. Instantiate the Recordset/Reader
            RS = CMD.ExecuteReader

            ' 5. Populate the Listbox
            While RS.Read
                ' The row ID is kept with the display name, so the selection handler can recover
                ' the key without another query.
                Me.ListBox1.Items.Add(New VDPair(RS.Item("ID"), CStr(RS.Item("ItemName"))))
            End While

            RS.Close()
            CON.Close()

            ' 6. Tha Catch Statement
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ' Double-click opens the editor only when a valid row has been selected.
        If Not booGridClicked Then
            Exit Sub
        End If
        strButtonClicked = "Edit"
        frmItemsProductsMod.ShowDialog()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        Try
            ' Clearing the list sets SelectedItem to Nothing, so reading Value throws, and the
            ' empty Catch ignores it. The previous ID and flag then stay as they were.
            intItemID = CType(Me.ListBox1.SelectedItem, VDPair).Value
            strItemName = Me.ListBox1.Text

            ' A zero or negative ID leaves Edit disabled.
            If intItemID > 0 Then
                booGridClicked = True
                Me.btnEdit.Enabled = True
            End If


        Catch ex As Exception
        End Try

    End Sub

    Public Sub DeleteBlankRecords()
        ' The load handler clears booGridClicked just before calling this, so on load it returns
        ' at once.
        If Not booGridClicked Then
            Exit Sub
        End If
        ' Removes rows whose name is an asterisk followed by the current login ID.
        strSQL = "DELETE from ItemsMainSalon where ItemName='*" & Replace(strPublicLoginID, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)
        PauseTime(0)
        FillListBox()
    End Sub


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        booGridClicked = False
        Me.btnEdit.Enabled = False
        ' Clearing the selection state first means the editor opens in Add mode with no row
        ' selected.
        strButtonClicked = "Add"
        frmItemsProductsMod.ShowDialog()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        strButtonClicked = "Edit"
        frmItemsProductsMod.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name

        ' Delete button was clicked
        If Not booGridClicked Then
            Exit Sub
        End If

        strButtonClicked = "Delete"

        Dim result As DialogResult
        Dim stringdeletemsg As String
        stringdeletemsg = "Delete Item " & Me.ListBox1.Text & "?" & vbCrLf

        result = MessageBox.Show(stringdeletemsg, "", MessageBoxButtons.YesNo)
        ' Only Yes deletes, but both answers clear the selection and reload the list below.
        If result.Equals(DialogResult.Yes) Then
            DeleteItem()
        End If

        booGridClicked = False
        btnEdit.Enabled = False

        FillListBox()

    End Sub

    Private Sub DeleteItem()

        ' The ID picks the row, and the LIKE limits the delete to rows whose AppID contains the
        ' current app ID. For example, an app ID of A1 also matches an AppID of XA12.
        strSQL = "DELETE from ItemsMainSalon where AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' and ID=" & intItemID

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodBase.GetCurrentMethod().Name)

        PauseTime(0)

        FillListBox()


    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' These queries use strPublicItemType rather than a fixed 'Products'. If no radio button is
    ''' checked, the combo stays empty.
    ''' </summary>
    Private Sub PopulateCombos()

        Dim cmd As SqlCeCommand
        Dim conn As SqlCeConnection
        Dim rs As SqlCeDataReader

        Me.cmbFind.Text = ""
        Me.cmbFind.Items.Clear()

        If Me.radAll.Checked Or Me.radName.Checked Then
            Try
                ' This local variable hides the form's strSQL field, so the list query built by
                ' SetupSQL is left untouched.
                Dim strSQL As String
                strSQL = "select ID, ItemName from ItemsMainSalon where ItemType='" + Replace(strPublicItemType, "'", "''") + "' order by ItemName"
                conn = New SqlCeConnection(strPublicConnectionString)
                conn.Open()
                cmd = New SqlCeCommand(strSQL, conn)
                rs = cmd.ExecuteReader

                While rs.Read
                    Me.cmbFind.Items.Add(New VDPair(rs.Item("ID"), CStr(rs.Item("ItemName"))))
                End While

                rs.Close()
                conn.Close()

            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        ElseIf Me.radItemCode.Checked Then

            Try
                Dim strSQL As String
                ' In code mode the combo lists item codes, so the exact-code filter in SetupSQL
                ' can match what the user picks.
                strSQL = "select ID, ItemCode from ItemsMainSalon where ItemType='" + Replace(strPublicItemType, "'", "''") + "' order by ItemCode"
                conn = New SqlCeConnection(strPublicConnectionString)
                conn.Open()
                cmd = New SqlCeCommand(strSQL, conn)
                rs = cmd.ExecuteReader

                While rs.Read
                    Me.cmbFind.Items.Add(New VDPair(rs.Item("ID"), CStr(rs.Item("ItemCode"))))
                End While

                rs.Close()
                conn.Close()

            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If

    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click

        ' A new search can drop the selected row, so Edit is disabled until the user selects
        ' again.
        booGridClicked = False
        btnEdit.Enabled = False
        SetupSQL()
        FillListBox()

    End Sub


    Private Sub FillListBoxFind()

        ' 1. Declare the Variables
        Dim CMD As SqlCeCommand
        Dim CON As SqlCeConnection
        Dim RS As SqlCeDataReader

        ' 3. Clear the List
        Me.ListBox1.Items.Clear()

        ' 4. Encapsulate the Code in a "Try Statement"
        Try
            ' 2. List the SQL String
            strSQL = "select ID, ItemName from ItemsMainSalon where AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' and ItemName like '%" & Replace(Me.cmbFind.Text, "'", "''") & "%' and ItemType='" & Replace(strPublicItemType, "'", "''") & "'"

            ' 4a. Instantiate the Connection
            CON = New SqlCeConnection(strPublicConnectionString)

            ' 4b. Open the database Connection
            CON.Open()

            ' 4c. Instantiate the Command/Statement Object
            CMD = New SqlCeCommand(strSQL, CON)

            ' 4d. Instantiate the Recordset/Reader
            RS = CMD.ExecuteReader

            ' 5. Populate the Listbox
            While RS.Read
                Me.ListBox1.Items.Add(New VDPair(RS.Item("ID"), CStr(RS.Item("ItemName"))))

            End While

            RS.Close()
            CON.Close()

            ' 6. Tha Catch Statement
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            Exit Sub
        End Try

    End Sub

    Private Sub btnStockIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStockIn.Click

        frmPurchaseOrdersMain.ShowDialog()

    End Sub


    ''' <summary>
    ''' CheckedChanged fires for the button being unchecked and for the one being checked, so each
    ''' switch reloads the list and combo twice.
    ''' </summary>
    Private Sub radName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radName.CheckedChanged
        SetupSQL()
        FillListBox()
        PopulateCombos()
    End Sub

    Private Sub radAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radAll.CheckedChanged
        SetupSQL()
        FillListBox()
        PopulateCombos()
    End Sub

    Private Sub radItemCode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radItemCode.CheckedChanged
        SetupSQL()
        FillListBox()
        PopulateCombos()
    End Sub

    ''' <summary>
    ''' Only Add and Delete depend on the modify right. Edit is still governed by the row selection.
    ''' </summary>
    Private Sub ValidateSecurity()

        SecurityModifyCheck("Products")

        If booPublicSecurityAllowModify Then
            Me.btnAdd.Enabled = True
            Me.btnDelete.Enabled = True
        Else
            Me.btnAdd.Enabled = False
            Me.btnDelete.Enabled = False
        End If

    End Sub

End Class
