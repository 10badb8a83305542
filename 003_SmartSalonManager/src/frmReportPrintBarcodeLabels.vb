' Builds barcode label data for one product and opens a label report. On load, the item combo is
' filled from product rows, and the name and code can be prefilled from the product edit form.
' When Print is clicked, Validations sets booPassValidations and resolves strItemCode. WriteData
' then rebuilds rptBarCodeLabels with one row per label, and the report dialog opens only after
' that. The combo events keep strItemCode matched to a list entry: choosing an entry sets the
' code, and typing clears it.
Imports System.Data.SqlServerCe

Public Class frmReportPrintBarcodeLabels
    ''' <summary>
    ''' Set only by Validations and read right afterwards by btnPrint_Click.
    ''' </summary>
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' The code written to every label row. An empty value means no list entry has been matched
    ''' yet.
    ''' </summary>
    Dim strItemCode As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmReportPrintBarcodeLabels_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The form is reached through its default instance, so clearing here makes the next
        ' showing start blank.
        Call ClearFields()
    End Sub

    Private Sub frmReportPrintBarcodeLabels_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose

        Call PopulateCombos()

        If strPublicFrmReportPrintBarCodeLabelsCalledFrom = "frmItemsProductsMod" Then
            cmbItem.Text = frmItemsProductsMod.txtItemName.Text
            ' The code is assigned after the text, so the product form's code is the one kept,
            ' whatever the text assignment triggers.
            strItemCode = frmItemsProductsMod.txtItemCode.Text
        End If

    End Sub
    Private Sub PopulateCombos()
        Dim intNumber As Integer

        cmbItem.Items.Clear()

        Try
            Dim objRsCmbItem As SqlCeCommand
            Dim objConnectionCmbItem As SqlCeConnection
            Dim objSdrCmbItem As SqlCeDataReader
            Dim strSqlCmbItem As String

            strSqlCmbItem = "SELECT ID, ItemCode, ItemName from ItemsMainSalon where ItemType='Products' order by ItemName"
            objConnectionCmbItem = New SqlCeConnection(strPublicConnectionString)
            objConnectionCmbItem.Open()
            objRsCmbItem = New SqlCeCommand(strSqlCmbItem, objConnectionCmbItem)
            objSdrCmbItem = objRsCmbItem.ExecuteReader()

            While objSdrCmbItem.Read()
                ' Each entry pairs the code with the name, and Validations later reads the code
                ' back as Value. Concatenating with an empty string turns a null name into text.
                cmbItem.Items.Add(New VDPair(objSdrCmbItem("ItemCode"), "" & objSdrCmbItem("ItemName")))
            End While
            objSdrCmbItem.Close()
            objConnectionCmbItem.Close()
        Catch ex As Exception
            ' Errors are logged as form name, method name and message, and loading goes on, so the
            ' page list below is still filled.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        cmbNumberOfPages.Items.Clear()

        ' Offers 1 to 10 pages, but the text can also be typed and is checked by Validations.
        For intNumber = 1 To 10
            cmbNumberOfPages.Items.Add(intNumber)
        Next


    End Sub

    Private Sub ClearFields()
        cmbItem.Text = ""
        strItemCode = ""
        cmbNumberOfPages.Text = ""
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Call Validations()
        If booPassValidations = True Then
            Call WriteData()
            frmRptBarCodeLabelsShow.ShowDialog()
        End If
    End Sub
    Private Sub Validations()
        booPassValidations = True

        ' Val returns 0 for non-numeric text such as "abc", so that input fails here.
        If Val(cmbNumberOfPages.Text) < 1 Then
            booPassValidations = False
            MsgBox("Invalid Number of Pages.")
            Exit Sub
        End If

        If cmbItem.Text.Trim = "" Then
            booPassValidations = False
            MsgBox("Invalid Item.")
            Exit Sub
        End If

        ' A typed name that matches a list entry takes that entry's code.
        If String.IsNullOrEmpty(strItemCode) AndAlso cmbItem.FindStringExact(cmbItem.Text) >= 0 Then
            strItemCode = CType(cmbItem.Items(cmbItem.FindStringExact(cmbItem.Text)), VDPair).Value
        End If
        If String.IsNullOrEmpty(strItemCode) Then
            booPassValidations = False
            MsgBox("Invalid Item.")
            Exit Sub
        End If


    End Sub
    ''' <summary>
    ''' The order matters: the table is dropped, created afresh and then filled, so only the current
    ''' item's labels are in it when the report opens.
    ''' </summary>
    Private Sub WriteData()

        Call PublicDropTable("rptBarCodeLabels")
        Call CreateTable()
        Call PopulateTable()

    End Sub
    Private Sub PopulateTable()
        Dim intNumberOfLabelsToPrint As Integer
        Dim intNumber As Integer
        Dim strSql As String
        Dim objRs As SqlCeCommand
        Dim objConnection As SqlCeConnection = Nothing

        ' Three pages give 90 rows. "2.5" gives 75, because the product is stored in an Integer.
        intNumberOfLabelsToPrint = Val(cmbNumberOfPages.Text) * 30  'There are 30 tiny labels per page.

        For intNumber = 1 To intNumberOfLabelsToPrint
            Try
                ' A connection is opened and closed for each row, and a failed row is logged and
                ' skipped without stopping the loop.
                objConnection = New SqlCeConnection(strPublicConnectionString)
                objConnection.Open()

                strSql = "Insert into rptBarCodeLabels ("
                strSql = strSql & "ItemName, "
                strSql = strSql & "ItemCode "
                strSql = strSql & ") Values ( "

                strSql = strSql & "@ItemName,"
                strSql = strSql & "@ItemCode"

                strSql = strSql & ")"

                objRs = New SqlCeCommand(strSql, objConnection)
                objRs.Parameters.AddWithValue("@ItemName", cmbItem.Text)
                objRs.Parameters.AddWithValue("@ItemCode", "" & strItemCode)
                objRs.ExecuteNonQuery()
                objConnection.Close()

            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            Finally
                If objConnection IsNot Nothing Then objConnection.Close()
            End Try
        Next
    End Sub
    Private Sub CreateTable()
        Dim objConnectionSql As SqlCeConnection = Nothing
        Try
            Dim strSql As String
            Dim objRsSql As SqlCeCommand

            strSql = "CREATE TABLE rptBarCodeLabels ("
            ' The identity column numbers the rows 1, 2, 3 in the order they are inserted.
            strSql = strSql & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            strSql = strSql & "ItemName nvarchar(50),"
            strSql = strSql & "ItemCode nvarchar(50)"
            strSql = strSql & ")"

            objConnectionSql = New SqlCeConnection(strPublicConnectionString)
            objRsSql = New SqlCeCommand(strSql, objConnectionSql)
            objConnectionSql.Open()
            objRsSql = New SqlCeCommand(strSql, objConnectionSql)
            objRsSql.ExecuteNonQuery()
        Catch ex As Exception

        Finally
            If objConnectionSql IsNot Nothing Then objConnectionSql.Close()
        End Try
    End Sub
    Private Sub cmbItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbItem.SelectedIndexChanged
        Try
            ' The item code is set only when a list entry is selected. ItemName is written from
            ' the combo's text; typing clears the code, so a typed name must match a list entry.
            strItemCode = CType(cmbItem.SelectedItem, VDPair).Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbItem_TextUpdate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbItem.TextUpdate
        ' TextUpdate fires on user edits, not on assignments in code, so the prefill in the Load
        ' handler keeps its code.
        strItemCode = ""
    End Sub

End Class
