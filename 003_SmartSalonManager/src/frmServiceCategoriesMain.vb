Imports System.Data.SqlServerCe
Imports System.Reflection.MethodBase
''' <summary>
''' Lists service categories for the current AppID, opens the add/edit dialog and deletes after
''' confirmation.
''' </summary>
Public Class frmServiceCategoriesMain
    ''' <summary>
    ''' Public fields that hold the current selection and the mode ("Add", "Edit" or "Delete") of
    ''' the last action.
    ''' </summary>
    Public intCategoryID As Integer
    Public strCategoryName As String
    Public strButtonClicked As String
    Private booGridClicked As Boolean
    Public strSQL As String

    Private cn As SqlCeConnection
    Private cmd As SqlCeCommand
    Private dr As SqlCeDataReader
    Private cb As SqlCeCommandBuilder

    Private Sub frmServiceCategoriesMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '------------------------------------------------------------------------------
        'procedure:	    frmServiceCategoriesMain_Load (frmServiceCategoriesMain -> Form) 
        'description:	This routine is executed on the load of the frmServiceCategoriesMain Form
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        CancelButton = btnClose
        ' Replaces the caption set in the designer.
        Text = ("Service Categories")

        ' Records the working directory as it is when this form loads.
        strPublicStartupDir = System.IO.Directory.GetCurrentDirectory()
        booGridClicked = False

        ' Placeholder rows are removed before the list and search combo are filled, so neither
        ' shows them.
        Call DeleteBlankRecords()
        PauseTime(0)
        ' Quotes in the AppID are doubled to keep this literal valid.
        strSQL = "select ID, CategoryName from ServiceCategoriesMain where AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' order by CategoryName"
        Call FillListBox()
        Call PopulateCombos()

    End Sub
    Public Sub FillListBox(Optional ByVal strFindSQL As String = "")
        '------------------------------------------------------------------------------
        'procedure:	    FillListBox (frmServiceCategoriesMain -> Form) 
        'description:	This routine fills the listbox with records
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        PauseTime(1)
        ' The list is cleared before the query runs, so a failed query leaves it empty rather than
        ' stale.
        ListBox1.Items.Clear()
        booGridClicked = False
        ' Any database error is logged and swallowed; the form stays open with whatever items were
        ' added before the failure.
        Try
            Dim cn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand
            cn.Open()
            strSQL = "select ID, CategoryName from ServiceCategoriesMain where AppID LIKE @AppID order by CategoryName"
            ' Find hands in its own select, which replaces the full list.
            If strFindSQL <> "" Then strSQL = strFindSQL

            cmd = New SqlCeCommand(strSQL, cn)
            ' The wildcards go inside the parameter value, so AppID matches when strPublicAppID
            ' appears anywhere in it. For example, "A1" matches "A1" and "XA1Y".
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            Do While dr.Read
                ' Concatenating with "" turns a DBNull name into an empty string instead of
                ' throwing.
                ListBox1.Items.Add(New VDPair(dr.Item("ID"), "" & dr.Item("CategoryName")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        '------------------------------------------------------------------------------
        'procedure:	    ListBox1_DoubleClick (frmServiceCategoriesMain -> ContList) 
        'description:	This routine opens selected item for editing
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        strButtonClicked = "Edit"
        ' The dialog is modal; this handler resumes only after it closes.
        frmServiceCategoriesMod.ShowDialog()
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        '------------------------------------------------------------------------------
        'procedure:	    ListBox1_SelectedIndexChanged (frmServiceCategoriesMain -> ContList) 
        'description:	This routine stores values from listbox selection
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        Try
            ' With no selection the cast yields Nothing and the call throws; the Catch then disarms
            ' the delete button, leaving intCategoryID and strCategoryName holding their earlier values.
            intCategoryID = CType(ListBox1.SelectedItem, VDPair).Value
            strCategoryName = ListBox1.Text
            ' Only a positive ID arms the delete button; btnDelete_Click exits early until this
            ' has happened.
            If intCategoryID > 0 Then
                booGridClicked = True

            End If

        Catch ex As Exception
            booGridClicked = False
        End Try

    End Sub
    Private Sub ToolStripButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '------------------------------------------------------------------------------
        'procedure:	    ToolStripButtonAdd_Click (frmServiceCategoriesMain -> ContList) 
        'description:	This routine sets the add flag and opens the form
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        strButtonClicked = "Add"
        frmServiceCategoriesMod.ShowDialog()

    End Sub
    Private Sub ToolStripButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '------------------------------------------------------------------------------
        'procedure:	    ToolStripButtonEdit_Click (frmServiceCategoriesMain -> ContList) 
        'description:	This routine sets the edit flag and opens the form to edit
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        strButtonClicked = "Edit"
        frmServiceCategoriesMod.ShowDialog()

    End Sub
    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '------------------------------------------------------------------------------
        'procedure:	    ToolStripButtonClose_Click (frmServiceCategoriesMain -> ContList) 
        'description:	This routine closes this form
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        Me.Close()
    End Sub
    Public Sub DeleteBlankRecords()
        '------------------------------------------------------------------------------
        'procedure:	    DeleteBlankRecords (frmServiceCategoriesMain -> Form) 
        'description:	This routine deletes any record in which the name is equal to the login id
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        ' Removes placeholder rows whose name is "*" followed by the login ID, only within this
        ' AppID. Single quotes are doubled so names containing an apostrophe keep the SQL literal
        ' valid.
        strSQL = "DELETE FROM ServiceCategoriesMain where CategoryName='*" & Replace(strPublicLoginID, "'", "''") & "' and AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%'"
        RunSQL(strSQL, Me.Name.ToString & ":" & (System.Reflection.MethodInfo.GetCurrentMethod.Name))
        PauseTime(0)
        FillListBox()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        '------------------------------------------------------------------------------
        'procedure:	    btnadd_Click (frmServiceCategoriesMain -> Controls) 
        'description:	This routine allows the adding of data to the datagrid
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        strButtonClicked = "Add"
        frmServiceCategoriesMod.ShowDialog()

    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        '------------------------------------------------------------------------------
        'procedure:	    btnEdit_Click (frmServiceCategoriesMain -> Controls) 
        'description:	This routine allows the editing of data in the datagrid
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        strButtonClicked = "Edit"
        frmServiceCategoriesMod.ShowDialog()

    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        '------------------------------------------------------------------------------
        'procedure:	    btnDelete_Click (frmServiceCategoriesMain -> Controls) 
        'description:	This routine allows the deletion of data in the datagrid
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        ' Nothing happens, and no message is shown, until a list item with a positive ID has been
        ' selected.
        If booGridClicked = False Then
            Exit Sub
        End If
        strButtonClicked = "Delete"
        Dim resp1 As DialogResult
        ' The prompt shows the list's current text, which is the name stored alongside
        ' intCategoryID.
        resp1 = MessageBox.Show("Delete Client " & ListBox1.Text & "?" & vbCrLf, "", MessageBoxButtons.YesNo)

        If resp1.Equals(DialogResult.Yes) Then
            ' intCategoryID is an Integer, so the concatenated text is only digits and a sign.
            strSQL = "DELETE FROM ServiceCategoriesMain where ID=" & intCategoryID
            RunSQL(strSQL, Me.Name.ToString & ":" & (System.Reflection.MethodInfo.GetCurrentMethod.Name))
            PauseTime(0)
            FillListBox()
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        '------------------------------------------------------------------------------
        'procedure:	    btnClose_Click (frmServiceCategoriesMain -> Controls) 
        'description:	This routine allows the closing of the form
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        Me.Close()
    End Sub
    Private Sub PopulateCombos()
        '------------------------------------------------------------------------------
        'procedure:	    PopulateCombos (frmServiceCategoriesMain -> Form) 
        'description:	This routine populates the selection combo list
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        ' Cleared first so repeated calls do not duplicate entries in the autocomplete list.
        cmbFind.Items.Clear()
        Try
            strSQL = "select ID, CategoryName from ServiceCategoriesMain where AppID LIKE @AppID order by CategoryName"
            Dim cn As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
            Dim cmd As SqlCeCommand
            cn.Open()

            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            Dim dr As SqlCeDataReader = cmd.ExecuteReader

            Do While dr.Read
                ' The combo suggests from its own items, so it offers the same names, in the same
                ' order, as the list.
                cmbFind.Items.Add(New VDPair(dr.Item("ID"), "" & dr.Item("CategoryName")))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        '------------------------------------------------------------------------------
        'procedure:	    btnFind_Click (frmServiceCategoriesMain -> Controls) 
        'description:	This routine searches the categories for the entered text
        'date:		    7 / 5 / 2010
        '------------------------------------------------------------------------------
        strSQL = "select ID, CategoryName from ServiceCategoriesMain where CategoryName like '%" & Replace(cmbFind.Text, "'", "''") & "%' and AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%'"
        Call FillListBox(strSQL)
    End Sub
End Class
