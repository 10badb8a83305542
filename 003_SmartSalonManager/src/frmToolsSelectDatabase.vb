' Lets the user choose where the application's SQL Server database lives, test a connection to it,
' and keep the result for later runs. The connect button builds a connection string, either from
' this machine's host name and a fixed instance or from the text in the server dropdown, and tests
' it. The result goes into booPassValidations and the shared strPublicConnectionString. Closing
' the form saves the string to My.Settings, but only while the last test passed. The find button
' fills the dropdown by scanning the network for visible servers.
Option Explicit On

Imports System.Data.Sql
Imports System.Net

Public Class frmToolsSelectDatabase

    ''' <summary>
    ''' True only after the most recent connection test succeeded; FormClosing checks it before
    ''' saving anything.
    ''' </summary>
    Dim booPassValidations As Boolean
    Dim strConnectionString As String
    ''' <summary>
    ''' Kept so the radio-button handler can restore the default help text when "this computer" is
    ''' chosen again.
    ''' </summary>
    Dim strInstructions As String

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click

        Me.btnFind.Cursor = Cursors.WaitCursor

        ' The returned list is ignored here; the call is made for its side effect of refilling the
        ' dropdown.
        GetSqlServers()

        Me.btnFind.Cursor = Cursors.Default

        MsgBox("Click the 'Select Database' dropdown to choose a database.")

    End Sub

    ''' <summary>
    ''' Each row yields "Server\Instance", or just "Server" for a default instance. For example,
    ''' ServerName SALON1 with InstanceName SQLEXPRESS gives SALON1\SQLEXPRESS. The names go to both
    ''' the dropdown and the returned list.
    ''' </summary>
    Public Overloads Function GetSqlServers(ByVal shouldSortList As Boolean) As System.Collections.Generic.List(Of String)

        'First, reset the list of servers
        cmbSqlInstances.Items.Clear()

        Dim sqlServers As New List(Of String)

        'Get an instance of the SqlDataSourceEnumerator class.
        Dim instance As SqlDataSourceEnumerator = SqlDataSourceEnumerator.Instance

        'Get a DataTable containing information about visible SQL Servers.
        Dim table As DataTable = instance.GetDataSources
        Dim row As DataRow
        Dim fullName As String
        Dim instanceName As String

        For Each row In table.Rows
            fullName = row("ServerName").ToString
            instanceName = row("InstanceName").ToString
            If Not instanceName.Equals(String.Empty) Then fullName += String.Format("\{0}", instanceName)

            sqlServers.Add(fullName)
            Me.cmbSqlInstances.Items.Add(fullName)
        Next row


        ' Sorting affects only the returned list; the dropdown keeps the order in which servers
        ' were found.
        If shouldSortList Then
            sqlServers.Sort()
        End If


        'Return the list of SQL Servers
        Return sqlServers

    End Function

    Public Overloads Function GetSqlServers() As System.Collections.Generic.List(Of String)

        Return GetSqlServers(True)

    End Function

    Private Sub frmToolsSelectDatabase_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' A failed or missing test leaves the saved setting unchanged, so the previous location
        ' survives.
        If booPassValidations = True Then
            strPublicConnectionString = strConnectionString

            My.Settings.PathToData = strPublicConnectionString
            My.Settings.Save()

        End If

    End Sub

    Private Sub frmToolsSelectDatabase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Select Database"

        strInstructions = "This window allows you to connect to the Database." & vbNewLine
        strInstructions += "Your database can be installed on any computer on your " & vbNewLine
        strInstructions += "network." & vbNewLine & vbNewLine
        strInstructions += "If you installed the database on this computer, simply" & vbNewLine
        strInstructions += "click Connect to Database." & vbNewLine
        strInstructions += "Otherwise, click Find Database to choose the db location" & vbNewLine
        strInstructions += "on your Network." & vbNewLine
        strInstructions += "The name of the database is CalvaTorInstance."
        lblInstructions.Text = strInstructions

        Me.cmbSqlInstances.Items.Clear()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    Private Sub cmbSqlInstances_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSqlInstances.LostFocus


    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        End

    End Sub

    Private Sub btnConnectToDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnectToDB.Click

        Me.btnConnectToDB.Cursor = Cursors.WaitCursor

        Dim strHostName As String

        booPassValidations = True

        If Me.radDBOnThisComputer.Checked = True Then

            ' On this computer, the server is this machine's host name with the fixed instance
            ' CalvaTorInstance.
            strHostName = Dns.GetHostName()

            strConnectionString = "Data Source=" & strHostName & "\CalvaTorInstance;Initial Catalog=CalvaTor;Persist Security Info=True;User ID=sa;password=<password>"

        Else

            ' Reads the combo's Text rather than its selected item, so a server name typed by hand
            ' is used as is.
            strConnectionString = "Data Source=" & cmbSqlInstances.Text & ";Initial Catalog=CalvaTor;Persist Security Info=True;User ID=sa;password=<password>"

        End If

        ' The shared string takes the tested string only if the test below succeeds.
        Me.btnConnectToDB.Cursor = Cursors.Default

        If ValidDBConnection(strConnectionString) = False Then

            booPassValidations = False
            MsgBox("Unable to connect to this application's database at the above location.")

        Else

            booPassValidations = True
            ' Updating the shared string right away lets the rest of the program use the new
            ' database before this form closes.
            strPublicConnectionString = strConnectionString
            MsgBox("Successfully connected to the application database.")

        End If

    End Sub

    Private Sub cmbSqlInstances_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSqlInstances.SelectedIndexChanged

    End Sub

    Private Sub radDBOnAnotherComputer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDBOnAnotherComputer.CheckedChanged

        ' Runs on both check and uncheck, so the else branch covers switching back to the
        ' local-machine option.
        If Me.radDBOnAnotherComputer.Checked = True Then

            Me.grpFindDatabase.Enabled = True

            Dim strTemp As String

            strTemp = "1. Click Find to locate the database on your network." & vbNewLine
            strTemp += "2. Choose a database from the list of databases located on your network." & vbNewLine
            strTemp += "3. Click Connect to Database to permanently connect to the selected database."
            lblInstructions.Text = strTemp

        Else

            Me.grpFindDatabase.Enabled = False
            lblInstructions.Text = strInstructions

        End If

    End Sub

End Class
