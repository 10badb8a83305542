' Shows, in a read-only text box, the live tanning packages of the customer currently open in
' frmCustomersMod, looked up by its intCustomerID. On load, PopulateCustomerInfo checks whether
' any package row exists for that customer and, if one does, calls GetTanPackagesInfo to read the
' rows again and build one text block per package. If none exists, a message box names the
' customer instead. The package table name is the fixed prefix plus strPublicAppInitials, and
' every query opens its own connection from strPublicConnectionString. Exceptions are written
' through LogError rather than shown to the user.
Imports system.Data.SqlServerCe

''' <summary>
''' Read-only window listing the tanning packages of the customer shown in frmCustomersMod.
''' </summary>
Public Class frmCustomersTanPackagesInfo
    '*****************************************************************************
    '*  Procedures Used in this Module/Form:
    '*
    '*      frmCustomersTanPackagesInfo_Load()
    '*          PopulateCustomerInfo()
    '*      Function GetTanPackagesInfo
    '*          modUtilsAppts.GetPackageName()
    '*      GetCustomerFirstLastVisitImageInfo()
    '*      btnClose_Click
    '*****************************************************************************
    Dim strPackageInfo As String
    ''' <summary>
    ''' Shared by every query method and overwritten on each call, so its value only reflects the
    ''' most recent query.
    ''' </summary>
    Dim strSQL As String
    Dim strImageName As String
    Dim booPassLookupValidation As Boolean
    ''' <summary>
    ''' Set only by GetCustomerFirstLastVisitImageInfo, together with strImageName.
    ''' </summary>
    Dim strCustomerFirstVisit As String
    Dim strCustomerLastVisit As String

    Private Sub frmCustomersTanPackagesInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = Me.btnClose      'Necessary in order to trap the Esc Key as CloseButton in designer is set =False
        PopulateCustomerInfo()
    End Sub
    ''' <summary>
    ''' Uses its reader only to test whether the customer has at least one package; the displayed
    ''' text comes from GetTanPackagesInfo over a second connection.
    ''' </summary>
    Private Sub PopulateCustomerInfo()
        '*********************************************************************
        '*  Module Level Variables:                                          *
        '*                 strPackageInfo                                    *
        '*                 strSQL                                            *
        '*********************************************************************
        strPackageInfo = ""
        Try
            Dim conTanPackages As SqlCeConnection
            Dim cmdTanPackages As SqlCeCommand
            Dim drTanPackages As SqlCeDataReader

            conTanPackages = New SqlCeConnection(strPublicConnectionString)
            conTanPackages.Open()

            strSQL = "select * from LiveTanningPackages" & strPublicAppInitials & " where CustomerID=@CustomerID"
            cmdTanPackages = New SqlCeCommand(strSQL, conTanPackages)
            cmdTanPackages.Parameters.AddWithValue("@CustomerID", frmCustomersMod.intCustomerID)
            drTanPackages = cmdTanPackages.ExecuteReader()

            ' A single Read is enough: one row proves the customer has a package, and
            ' GetTanPackagesInfo then walks all of them.
            If drTanPackages.Read() Then
                strPackageInfo = strPackageInfo & GetTanPackagesInfo(frmCustomersMod.intCustomerID)
            Else
                MsgBox(frmCustomersMod.txtFirstName.Text & " " & frmCustomersMod.txtLastName.Text & " has no Live Tanning Packages.")
            End If
            drTanPackages.Close()
            conTanPackages.Close()

        Catch excp As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & excp.Message & " ")
        End Try
        ' Runs after the Try block, so it executes whether packages were found, none existed, or
        ' an error was logged.
        txtServiceDescription.Text = strPackageInfo
    End Sub
    ''' <summary>
    ''' Returns one block per package row: a blank line, "Package Name:", the name from
    ''' GetPackageName and another blank line, then two detail lines chosen by PackageType. For
    ''' example, a "Number Of Tans" row with a maximum of 10 and 3 used adds "Max # of Tans: 10" and
    ''' "Number Of Tans Used: 3".
    ''' </summary>
    Private Function GetTanPackagesInfo(ByVal CustomerID As Integer) As String
        '*********************************************************************
        '  Module Level Variable:                                           *
        '             strSQL
        '*  Modules Called:                                                  *
        '*      modUtilsAppts.GetPackageName()                               *
        '*********************************************************************
        Dim strReturnValue As String = ""
        Dim conTanPackages As SqlCeConnection = Nothing
        Dim drTanPackages As SqlCeDataReader = Nothing
        Try
            Dim cmdTanPackages As SqlCeCommand

            strSQL = "select * from LiveTanningPackages" & strPublicAppInitials & " where CustomerID=@CustomerID"
            conTanPackages = New SqlCeConnection(strPublicConnectionString)
            conTanPackages.Open()
            cmdTanPackages = New SqlCeCommand(strSQL, conTanPackages)
            cmdTanPackages.Parameters.AddWithValue("@CustomerID", CustomerID)
            drTanPackages = cmdTanPackages.ExecuteReader()

            Do While drTanPackages.Read()
                strReturnValue += vbCrLf & "Package Name:" & vbCrLf
                strReturnValue += GetPackageName(drTanPackages("PackageID")) & vbCrLf & vbCrLf
                ' Matches exact strings only; a row with any other PackageType gets just its name
                ' header and no detail lines.
                If drTanPackages("PackageType") = "Number Of Tans" Then
                    strReturnValue += "Max # of Tans: " & drTanPackages("MaxNumberOfTans") & vbCrLf
                    strReturnValue += "Number Of Tans Used: " & drTanPackages("NumberOfTansUsed")
                ElseIf drTanPackages("PackageType") = "Number Of Months" Then
                    strReturnValue += "Date Began: " & drTanPackages("DateStarted") & vbCrLf
                    ' The last detail line has no trailing newline; the next block's leading
                    ' vbCrLf separates it from the following package.
                    strReturnValue += "Date Expires: " & drTanPackages("DateExpires")
                End If
            Loop
            drTanPackages.Close()
            conTanPackages.Close()

        Catch excp As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & excp.Message & " ")
            ' Closes only what was actually opened, and the function still returns whatever text
            ' had been built before the error.
            If drTanPackages IsNot Nothing Then drTanPackages.Close()
            If conTanPackages IsNot Nothing Then conTanPackages.Close()
        End Try
        Return strReturnValue
    End Function
    ''' <summary>
    ''' Reads one CustomersMain row by ID into the module-level first visit, last visit and image
    ''' name fields. If no row matches, those fields are left unchanged.
    ''' </summary>
    Private Sub GetCustomerFirstLastVisitImageInfo(ByVal CustomerID As Integer)
        '*********************************************************************
        '  Module Level Variable:                                           *
        '             strSQL                                                *
        '             strImageName                                          *
        '*********************************************************************
        Try
            Dim cmdCustomersMain As SqlCeCommand
            Dim conCustomersMain As SqlCeConnection
            Dim drCustomersMain As SqlCeDataReader

            strSQL = "select ID, FirstVisit, LastVisit, ImageNameMain from CustomersMain where ID=@CustomerID"
            conCustomersMain = New SqlCeConnection(strPublicConnectionString)
            conCustomersMain.Open()
            cmdCustomersMain = New SqlCeCommand(strSQL, conCustomersMain)
            cmdCustomersMain.Parameters.AddWithValue("@CustomerID", CustomerID)
            drCustomersMain = cmdCustomersMain.ExecuteReader()
            If drCustomersMain.Read() Then
                ' Concatenating with "" turns a DBNull value into an empty string instead of
                ' throwing.
                strCustomerFirstVisit = "" & drCustomersMain("FirstVisit")
                ' LastVisit is checked explicitly instead; when it is null, strCustomerLastVisit
                ' keeps its earlier value.
                If Not IsDBNull(drCustomersMain("LastVisit")) Then
                    strCustomerLastVisit = drCustomersMain("LastVisit")
                End If
                strImageName = "" & drCustomersMain("ImageNameMain")
            End If
            drCustomersMain.Close()
            conCustomersMain.Close()
        Catch excp As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & excp.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Also reached through the Esc key, because the Load handler assigns this button as
    ''' CancelButton.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

End Class
