' Looks up a salon customer by name or identification number and shows their visit dates, photo
' and live tanning packages. On load the name combo is filled from CustomersMain. Picking an item
' stores its ID in intCustomerID, and the lookup button validates the input, may replace that ID
' from a name match, then calls PopulateCustomerInfo. That method loads visit dates and the image
' name into fields first, then the picture, then the package text, so the fields are filled before
' anything reads them. Each query opens and closes its own SqlCe connection, and most failures are
' logged through LogError.
Imports System.Data.SqlServerCe

Public Class frmToolsCustomerID
    ''' <summary>
    ''' Text shown in txtServiceDescription, reset to empty at the start of every
    ''' PopulateCustomerInfo call.
    ''' </summary>
    Private strPackageInfo As String
    ''' <summary>
    ''' Shared query text; each method overwrites it just before running its own command, so no
    ''' method relies on a value another left behind.
    ''' </summary>
    Private strSQL As String
    ''' <summary>
    ''' Picture path read from ImageNameMain; if the customer row is not found it keeps the previous
    ''' customer's path.
    ''' </summary>
    Private strImageName As String
    Private booPassLookupValidation As Boolean
    Private strCustomerFirstVisit As String
    Private strCustomerLastVisit As String
    ''' <summary>
    ''' Set by a combo selection or by a name lookup, and read by every customer and package query
    ''' that follows.
    ''' </summary>
    Private intCustomerID As Integer

    Private Sub frmToolsCustomerID_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pressing Esc fires btnClose, which closes the form.
        Me.CancelButton = btnClose
        Call PopulateCombos()
    End Sub

    Private Sub PopulateCustomerInfo()

        ' A Static local is set only on the first call, so the title becomes the base title plus
        ' the current name instead of adding a name each time.
        Static strBaseTitle As String = Me.Text
        Me.Text = strBaseTitle & " " & cmbCustomerName.Text
        ' This fills the image name and the visit-date fields before the picture loads.
        Call GetCustomerFirstLastVisitImageInfo(intCustomerID)
        Call PopulatePicture()
        strPackageInfo = ""
        Try
            Dim dbReader As SqlCeDataReader
            Dim dbCmd As SqlCeCommand
            Dim dbConnection As SqlCeConnection

            ' The customer ID is concatenated as an integer, so the SQL gets the number directly
            ' with no quoting.
            strSQL = "select * from LiveTanningPackages" & strPublicAppInitials & " where CustomerID=" & intCustomerID
            dbConnection = New SqlCeConnection(strPublicConnectionString)
            dbConnection.Open()
            dbCmd = New SqlCeCommand(strSQL, dbConnection)
            dbReader = dbCmd.ExecuteReader()

            ' This reader only tests whether any package row exists; GetTanPackagesInfo reads the
            ' same rows again on its own connection.
            If dbReader.Read() Then
                strPackageInfo = strPackageInfo & "First Visit:" & strCustomerFirstVisit & vbCrLf
                strPackageInfo = strPackageInfo & "Last Visit: " & strCustomerLastVisit & vbCrLf
                strPackageInfo = strPackageInfo & GetTanPackagesInfo(intCustomerID)
            Else
                MsgBox(cmbCustomerName.Text & " has no Live Tanning Packages.")
            End If

            dbReader.Close()
            dbConnection.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' This runs after the Try, so the box is always set: empty when there are no packages or a
        ' failure happened before the text was built.
        txtServiceDescription.Text = strPackageInfo
    End Sub

    Private Function GetTanPackagesInfo(ByVal CustomerID As Integer) As String
        GetTanPackagesInfo = ""
        Try
            ' The filter uses the field intCustomerID, not the CustomerID argument; from
            ' PopulateCustomerInfo both hold the same value.
            strSQL = "select * from LiveTanningPackages" & strPublicAppInitials & " where CustomerID=" & intCustomerID

            Dim dbReader As SqlCeDataReader
            Dim dbCmd As SqlCeCommand
            Dim dbConnection As SqlCeConnection

            dbConnection = New SqlCeConnection(strPublicConnectionString)
            dbConnection.Open()
            dbCmd = New SqlCeCommand(strSQL, dbConnection)
            dbReader = dbCmd.ExecuteReader()

            ' Each row adds its own block. For a "Number Of Tans" row with MaxNumberOfTans 10 and
            ' NumberOfTansUsed 3 the block is a line break, "Package Name:", the package name, a
            ' blank line, "Max # of Tans: 10" and "Number Of Tans Used: 3".
            Do While dbReader.Read()

                GetTanPackagesInfo = GetTanPackagesInfo & vbCrLf & "Package Name:" & vbCrLf
                GetTanPackagesInfo = GetTanPackagesInfo + (GetPackageName(dbReader.Item("PackageID")) & vbCrLf & vbCrLf)
                ' A PackageType other than these two strings adds only the package name lines.
                If dbReader.Item("PackageType") = "Number Of Tans" Then
                    GetTanPackagesInfo = GetTanPackagesInfo + ("Max # of Tans: " & dbReader.Item("MaxNumberOfTans") & vbCrLf)
                    GetTanPackagesInfo = GetTanPackagesInfo + ("Number Of Tans Used: " & dbReader.Item("NumberOfTansUsed"))
                ElseIf dbReader.Item("PackageType") = "Number Of Months" Then
                    GetTanPackagesInfo = GetTanPackagesInfo + ("Date Began: " & dbReader.Item("DateStarted") & vbCrLf)
                    GetTanPackagesInfo = GetTanPackagesInfo + ("Date Expires: " & dbReader.Item("DateExpires"))
                End If
            Loop
            dbReader.Close()
            dbConnection.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' After a logged failure the result is whatever text was built before the error.
        Return GetTanPackagesInfo
    End Function

    Private Sub GetCustomerFirstLastVisitImageInfo(ByVal CustomerID As Integer)
        Try
            Dim dbReader As SqlCeDataReader
            Dim dbCmd As SqlCeCommand
            Dim dbConnection As SqlCeConnection

            strSQL = "select ID, FirstVisit, LastVisit, ImageNameMain from CustomersMain where ID=" & CustomerID
            dbConnection = New SqlCeConnection(strPublicConnectionString)
            dbConnection.Open()
            dbCmd = New SqlCeCommand(strSQL, dbConnection)
            dbReader = dbCmd.ExecuteReader()

            ' With no matching row, the visit-date fields and strImageName keep the previous
            ' customer's values.
            If dbReader.Read() Then
                ' Concatenating with "" turns a DBNull into an empty string instead of throwing.
                strCustomerFirstVisit = "" & dbReader.Item("FirstVisit")
                ' A null LastVisit clears strCustomerLastVisit.
                If IsDBNull(dbReader.Item("LastVisit")) = False Then
                    strCustomerLastVisit = dbReader.Item("LastVisit")
                Else
                    strCustomerLastVisit = ""
                End If
                strImageName = "" & dbReader.Item("ImageNameMain")
            End If
            dbReader.Close()
            dbConnection.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub PopulateCombos()
        cmbCustomerName.Items.Clear()
        Try
            Dim dbReader As SqlCeDataReader
            Dim dbCmd As SqlCeCommand
            Dim dbConnection As SqlCeConnection

            dbConnection = New SqlCeConnection(strPublicConnectionString)
            ' The LIKE pattern built below wraps strPublicAppID in %, so any AppID containing it
            ' as a substring matches.
            strSQL = "select ID, FullName, LastName from CustomersMain where AppID LIKE @AppID order by Lastname"
            dbConnection.Open()
            dbCmd = New SqlCeCommand(strSQL, dbConnection)
            dbCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            dbReader = dbCmd.ExecuteReader()

            'This section fills the combo box
            While dbReader.Read()
                ' Each item keeps the customer ID as its Value and FullName as display text;
                ' SelectedIndexChanged reads the Value back.
                cmbCustomerName.Items.Add(New VDPair(dbReader.Item("ID"), "" & dbReader.Item("FullName")))
            End While

            dbReader.Close()
            dbConnection.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Function ValidateLookup() As Boolean
        ' The result starts as True, so a failure logged in either Catch below still lets the
        ' lookup go ahead.
        ValidateLookup = True
        If txtCustomerIDNumber.Text.Trim = "" And cmbCustomerName.Text.Trim = "" Then
            ValidateLookup = False
            MsgBox("Please enter a client ID Number or Client Name.")
            Exit Function
        End If
        ' When both boxes have text, the name is checked and the ID number is ignored.
        If cmbCustomerName.Text.Trim <> "" Then
            Try
                Dim dbReader As SqlCeDataReader
                Dim dbCmd As SqlCeCommand
                Dim dbConnection As SqlCeConnection

                strSQL = "select ID from CustomersMain where AppID LIKE @AppID and FullName=@FullName"
                dbConnection = New SqlCeConnection(strPublicConnectionString)
                dbConnection.Open()
                dbCmd = New SqlCeCommand(strSQL, dbConnection)
                dbCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
                dbCmd.Parameters.AddWithValue("@FullName", cmbCustomerName.Text)
                dbReader = dbCmd.ExecuteReader()

                If dbReader.Read() = False Then
                    ValidateLookup = False
                    MsgBox("Client Name '" & cmbCustomerName.Text & "' not found.")
                    dbReader.Close()
                    dbConnection.Close()
                    Exit Function
                End If
                dbReader.Close()
                dbConnection.Close()

            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        Else
            Try
                Dim dbReader As SqlCeDataReader
                Dim dbCmd As SqlCeCommand
                Dim dbConnection As SqlCeConnection

                ' Val reads the leading number, so "12abc" becomes 12 and "abc" becomes 0 before
                ' it goes into the SQL.
                strSQL = "select ID from CustomersMain where AppID LIKE @AppID and IdentificationNumber=" & Val(txtCustomerIDNumber.Text)
                dbConnection = New SqlCeConnection(strPublicConnectionString)
                dbConnection.Open()
                dbCmd = New SqlCeCommand(strSQL, dbConnection)
                dbCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
                dbReader = dbCmd.ExecuteReader()

                If dbReader.Read() = False Then
                    ValidateLookup = False
                    MsgBox("Client ID '" & txtCustomerIDNumber.Text & "' not found.")
                    dbReader.Close()
                    dbConnection.Close()
                    Exit Function
                End If
                dbReader.Close()
                dbConnection.Close()

            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
    End Function

    Private Sub PopulatePicture()

        ' Load Picture File
        Try
            Dim imgOld As Image = picMain.Image
            ' The new image is assigned before the old one is disposed, so the PictureBox never
            ' shows a disposed image.
            picMain.Image = Image.FromFile(strImageName)
            If imgOld IsNot Nothing Then imgOld.Dispose()
            ' The layout changes only after a successful load. On failure, the Stretch layout
            ' and the stock photo are restored.
            picMain.BackgroundImageLayout = ImageLayout.None
        Catch
            'If picture is not found, clear the previous photo and show the default stock photo....
            Dim imgPrevious As Image = picMain.Image
            picMain.Image = Nothing
            If imgPrevious IsNot Nothing Then imgPrevious.Dispose()
            picMain.BackgroundImageLayout = ImageLayout.Stretch
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    Private Sub btnLookupCustomer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLookupCustomer.Click
        txtServiceDescription.Text = ""
        If ValidateLookup() = True Then
            Try
                Dim dbReader As SqlCeDataReader
                Dim dbCmd As SqlCeCommand
                Dim dbConnection As SqlCeConnection

                ' With text in the ID box the query has no name or ID filter, so any customer for
                ' the app makes Read succeed and intCustomerID keeps the value last set by the
                ' combo.
                If txtCustomerIDNumber.Text.Trim = "" Then
                    strSQL = "select ID, FullName from CustomersMain where AppID LIKE @AppID and FullName=@FullName"
                Else
                    strSQL = "select ID, FullName from CustomersMain where AppID LIKE @AppID"
                End If

                dbConnection = New SqlCeConnection(strPublicConnectionString)
                dbConnection.Open()
                dbCmd = New SqlCeCommand(strSQL, dbConnection)
                dbCmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
                If txtCustomerIDNumber.Text.Trim = "" Then
                    dbCmd.Parameters.AddWithValue("@FullName", cmbCustomerName.Text)
                End If
                dbReader = dbCmd.ExecuteReader()

                ' Only the first returned row is used; further matches on the same FullName are
                ' never read.
                If dbReader.Read() Then
                    ' A typed name that no list item matches takes intCustomerID from the ID column
                    ' of this reader; a selected item keeps its own ID.
                    If txtCustomerIDNumber.Text.Trim = "" AndAlso (cmbCustomerName.SelectedIndex = -1 OrElse cmbCustomerName.SelectedItem.ToString <> cmbCustomerName.Text) Then
                        intCustomerID = dbReader.Item("ID")
                    End If
                    Call PopulateCustomerInfo()
                End If
                dbReader.Close()
                dbConnection.Close()

            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
    End Sub

    Private Sub txtCustomerIDNumber_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerIDNumber.LostFocus
    End Sub

    Private Sub cmbCustomerName_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCustomerName.LostFocus
    End Sub

    Private Function GetCustomerIDNumber(ByVal CustomerID As Integer) As String
        ' Stays empty when no row matches; a null IdentificationNumber cannot convert to String,
        ' so the exception is logged and the empty result is returned.
        GetCustomerIDNumber = ""
        Try
            Dim dbReader As SqlCeDataReader
            Dim dbCmd As SqlCeCommand
            Dim dbConnection As SqlCeConnection

            strSQL = "select ID, IdentificationNumber from CustomersMain where ID=" & CustomerID
            dbConnection = New SqlCeConnection(strPublicConnectionString)
            dbConnection.Open()
            dbCmd = New SqlCeCommand(strSQL, dbConnection)
            dbReader = dbCmd.ExecuteReader()

            If dbReader.Read() Then
                GetCustomerIDNumber = dbReader.Item("IdentificationNumber")
            End If
            dbReader.Close()
            dbConnection.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Function

    Private Sub cmbCustomerName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCustomerName.SelectedIndexChanged
        Try
            ' SelectedIndexChanged and a name lookup set intCustomerID, and every later query
            ' uses it. If SelectedItem is Nothing, .Value throws and the empty Catch leaves the
            ' previous ID in place.
            intCustomerID = CType(cmbCustomerName.SelectedItem, VDPair).Value
            If intCustomerID > 0 Then
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
