' Lists the purchase orders whose AppID contains the current app ID, in a list box and in a search
' combo, and opens frmPurchaseOrdersMod modally to add or edit them. On load, rows whose invoice
' number is '*' are deleted before the lists are filled. Selecting an item records its ID and
' invoice number and sets booGridClicked, which the delete button requires. strSQL is shared
' state: FillListBox runs whatever query it holds, so each caller sets it first, and Find replaces
' it with a filtered query.
Imports System.Data.SqlServerCe
Imports System.IO
Public Class frmPurchaseOrdersMain
    ''' <summary>
    ''' Public selection and mode fields: the ID and invoice text come from the chosen list item,
    ''' and strButtonClicked holds "Add", "Edit" or "Delete" and is set just before the dialog opens
    ''' or the delete runs.
    ''' </summary>
    Public intPurchaseOrderID As Integer
    Public strInvoiceNumber As String
    Public strButtonClicked As String
    ''' <summary>
    ''' True only after an item with a positive ID is selected; FillListBox resets it to False, so a
    ''' refreshed list needs a fresh selection before Delete works.
    ''' </summary>
    Dim booGridClicked As Boolean
    Public strSQL As String
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder

    Private Sub frmPurchaseOrdersMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Pressing Escape triggers btnClose, which closes the form.
        Me.CancelButton = btnClose
        strPublicStartupDir = Directory.GetCurrentDirectory()

        booGridClicked = False
        DeleteBlankRecords()
        PauseTime(0)

        ' LIKE with % on both sides matches any AppID that contains the current one; single quotes
        ' are doubled so a value like O'Neil becomes O''Neil and stays one SQL literal.
        strSQL = "select ID, InvoiceNumber from PurchaseOrdersMain where AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' order by InvoiceNumber"
        FillListBox()
        PopulateCombos()
    End Sub

#Region "Utility Functions"
    Public Sub FillListBox()
        'This utility sub fills the listbox control
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        ListBox1.Items.Clear()
        booGridClicked = False
        Try
            Dim conn As New SqlCeConnection(Smart_Salon_Manager.strPublicConnectionString)

            Dim cmd As SqlCeCommand
            conn.Open()

            cmd = New SqlCeCommand(strSQL, conn)
            'Now run the query
            Dim dr As SqlCeDataReader
            dr = cmd.ExecuteReader()

            Do While dr.Read
                ' Prefixing "" turns a DBNull invoice number into an empty string, so the pair
                ' always gets text.
                Dim pair As New VDPair(dr("ID"), "" & dr("InvoiceNumber"))
                ListBox1.Items.Add(pair)

            Loop
            dr.Close()
            conn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

#End Region

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        strButtonClicked = "Edit"
        ' Opens the dialog in Edit mode; the order ID was already stored when the item was
        ' selected.
        frmPurchaseOrdersMod.ShowDialog()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' When nothing is selected, pair is Nothing and reading Value throws; the empty Catch
            ' then leaves the earlier ID and flag as they were.
            Dim pair As VDPair = Me.ListBox1.SelectedItem
            intPurchaseOrderID = CInt(pair.Value)
            strInvoiceNumber = Me.ListBox1.Text
            ' An ID of zero or less leaves booGridClicked unchanged.
            If intPurchaseOrderID > 0 Then
                'PurchaseOrder has been chosen
                booGridClicked = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolStripButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Add"

    End Sub

    Private Sub ToolStripButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strButtonClicked = "Edit"

    End Sub

    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'User wants to exit this form
        Me.Close()
    End Sub

    ''' <summary>
    ''' Removes rows whose invoice number is exactly '*', then refreshes the list.
    ''' </summary>
    Public Sub DeleteBlankRecords()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        strSQL = "DELETE FROM PurchaseOrdersMain where InvoiceNumber='*'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
        PauseTime(0)
        FillListBox()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        strButtonClicked = "Add"
        frmPurchaseOrdersMod.ShowDialog()

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        strButtonClicked = "Edit"
        frmPurchaseOrdersMod.ShowDialog()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        'Deletes a Purchase Order
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        ' Without a prior selection the click does nothing, so a stale or zero ID is not used for
        ' the delete.
        If booGridClicked = False Then
            Return
        End If

        strButtonClicked = "Delete"

        Dim results As DialogResult
        ' vbCr & vbLf ends the prompt with a line break.
        Dim strMessageBoxText As String = "Delete Purchase Order " & Me.ListBox1.Text & "?" & vbCr & vbLf
        results = MessageBox.Show(strMessageBoxText, "", MessageBoxButtons.YesNo)

        If results.Equals(Windows.Forms.DialogResult.Yes) Then

            ' intPurchaseOrderID is an Integer, so only a number can be concatenated into this
            ' statement. strSQL keeps the list query that FillListBox runs.
            RunSQL("DELETE FROM PurchaseOrdersMain where ID=" & intPurchaseOrderID, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
            PauseTime(0)
            FillListBox()

        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'User wants to exit this form
        Me.Close()
    End Sub

#Region "Search and Find"

    Private Sub PopulateCombos()
        'populates the search combo list on the form
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        ' Cleared first so repeated calls do not duplicate entries.
        Me.cmbFind.Items.Clear() 'Empty the combobox
        Try
            strSQL = "select ID, InvoiceNumber from PurchaseOrdersMain where AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%' order by InvoiceNumber"

            Dim conn As New SqlCeConnection(Smart_Salon_Manager.strPublicConnectionString)

            conn.Open()
            Dim cmd As New SqlCeCommand(strSQL, conn)

            'Now run the query
            Dim dr As SqlCeDataReader
            dr = cmd.ExecuteReader()

            Do While dr.Read
                ' The invoice number is passed as read, without the empty-string conversion used
                ' in FillListBox.
                Dim pair As New VDPair(dr("ID"), dr("InvoiceNumber"))
                Me.cmbFind.Items.Add(pair)
            Loop

            dr.Close()
            conn.Close()

        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' Matches any invoice number containing the typed text, so "12" finds both "A123" and
        ' "1200"; the AppID filter still applies, and with no ORDER BY the rows come in whatever
        ' order the database returns.
        strSQL = "select ID, InvoiceNumber from PurchaseOrdersMain where InvoiceNumber like '%" & Replace(cmbFind.Text, "'", "''") & "%' and AppID LIKE '%" & Replace(strPublicAppID, "'", "''") & "%'"
        FillListBox()

    End Sub

#End Region

End Class
