' Builds SQL Server schema statements by joining table, column and type text, then hands each one
' to RunSQL; CreateTable must come first, since it makes a table holding only an ID column and the
' field routines add columns to it afterwards. The schema routines and the sort-name routines all
' write to one shared strSQL. IsValidDBConnection reads the connection settings from PublicVars
' and chooses the SQL Server CE or SqlClient provider. SetupSortName reads every customer, and for
' each row with no SortName it calls SetupSortName2 to write one.
Imports System.Data.DataTable
Imports System.Data.SqlClient
Imports System.Data
Imports System.IO
Module Utils

    ''' <summary>
    ''' Each routine that uses strSQL assigns it fresh before calling RunSQL, so no text carries
    ''' over from an earlier call.
    ''' </summary>
    Dim strSQL As String

    Public Sub CreateTable(ByVal TableName As String)

        ' IDENTITY(1,1) numbers rows automatically, starting at 1 and going up by 1.
        strSQL = "CREATE TABLE " & TableName & " ("
        strSQL += "ID INTEGER IDENTITY(1,1) NOT NULL "
        strSQL += ")"

        RunSQL(strSQL, "")

    End Sub

    Public Sub NumericField(ByVal TableName As String, ByVal FieldName As String)


        strSQL = "ALTER TABLE " & TableName & " ADD " & FieldName & " NUMERIC"
        RunSQL(strSQL, "")
    End Sub

    Public Sub NumericDecimalField(ByVal TableName As String, ByVal FieldName As String)

        ' NUMERIC(18,5) holds 18 digits in all, 5 of them after the decimal point, which leaves 13
        ' before it; the plain NUMERIC in NumericField uses the server's default precision and
        ' scale instead.
        strSQL = "ALTER TABLE " & TableName & " ADD " & FieldName & " NUMERIC(18,5)"
        RunSQL(strSQL, "")
    End Sub

    Public Sub CurrencyField(ByVal TableName As String, ByVal Fieldname As String)

        strSQL = "ALTER TABLE " & TableName & " ADD " & Fieldname & " money"
        RunSQL(strSQL, "")
    End Sub

    Public Sub TextField(ByVal TableName As String, ByVal FieldName As String, ByVal FieldLength As Integer)

        ' With TableName "Orders", FieldName "Notes" and FieldLength 50, this builds ALTER TABLE
        ' Orders ADD Notes NVarChar(50).
        strSQL = "ALTER TABLE " & TableName & " " & "ADD " & FieldName & " NVarChar(" & FieldLength & ")"
        RunSQL(strSQL, "")

    End Sub

    Public Sub BooleanField(ByVal TableName As String, ByVal FieldName As String)

        strSQL = "ALTER TABLE " & TableName & " ADD " & FieldName & " bit"
        RunSQL(strSQL, "")
    End Sub

    Public Sub DateField(ByVal TableName As String, ByVal FieldName As String)

        strSQL = "ALTER TABLE " & TableName & " ADD " & FieldName & " datetime"
        RunSQL(strSQL, "")
    End Sub


    Public Sub MemoField(ByVal TableName As String, ByVal FieldName As String)

        ''MemoField() creates a field capable of storing long text strings
        strSQL = "ALTER TABLE " & TableName & " ADD " & FieldName & " NTEXT"
        RunSQL(strSQL, "")
    End Sub

    Public Sub ChangeNumericScale(ByVal TableName As String, _
                                   ByVal FieldName As String)


        ' Changes an existing column in place to the NUMERIC(18,5) type that NumericDecimalField
        ' adds, giving it five decimal places.
        strSQL = "ALTER TABLE " & TableName & " ALTER COLUMN " & FieldName & " NUMERIC(18,5)"

        RunSQL(strSQL, "")
    End Sub

    Public Sub ChangeColumnSize(ByVal TableName As String, _
                                ByVal FieldName As String, _
                                   ByVal Size As Integer)


        strSQL = "ALTER TABLE " & TableName & " ALTER COLUMN " & FieldName & " NVarChar(" & Size & ")"
        RunSQL(strSQL, "")


    End Sub

    Public Function IsValidDBConnection() As Boolean


        Dim sSQL As String
        Dim sqlCeCmd As Data.SqlServerCe.SqlCeCommand
        Dim sqlCeConn As Data.SqlServerCe.SqlCeConnection
        Dim rs As Data.SqlServerCe.SqlCeDataReader
        Dim sqlCmd As SqlCommand
        Dim sqlConn As SqlConnection
        Dim sqlRs As SqlDataReader
        ' Only the exact text "Sql Server CE" selects the compact provider; any other value,
        ' Nothing included, goes to the SqlClient branch.
        If strPublicDatabaseType = "Sql Server CE" Then
            Try

                sSQL = "Select ID from SettingsMain"
                sqlCeConn = New Data.SqlServerCe.SqlCeConnection(strPublicConnectionString)
                sqlCeCmd = New Data.SqlServerCe.SqlCeCommand(sSQL, sqlCeConn)
                sqlCeConn.Open()
                rs = sqlCeCmd.ExecuteReader
                ' The connection counts as valid only when SettingsMain returns at least one row;
                ' an empty table gives False, the same as a failed open or a missing table does
                ' through the Catch.
                If rs.Read Then
                    IsValidDBConnection = True
                Else
                    IsValidDBConnection = False
                End If
                rs.Close()
                sqlCeConn.Close()
            Catch ex As Exception

                IsValidDBConnection = False
            Finally
                ' Closing again here covers the case where an exception skipped the closes inside
                ' Try.
                If rs IsNot Nothing Then rs.Close()
                If sqlCeConn IsNot Nothing Then sqlCeConn.Close()
            End Try
        Else
            Try


                sSQL = "Select ID from SettingsMain"
                sqlConn = New SqlConnection(strPublicConnectionString)
                sqlCmd = New SqlCommand(sSQL, sqlConn)
                sqlConn.Open()
                sqlRs = sqlCmd.ExecuteReader
                If sqlRs.Read Then
                    IsValidDBConnection = True
                Else
                    IsValidDBConnection = False
                End If
                sqlRs.Close()
                sqlConn.Close()
            Catch ex As Exception
                IsValidDBConnection = False
            Finally
                If sqlRs IsNot Nothing Then sqlRs.Close()
                If sqlConn IsNot Nothing Then sqlConn.Close()
            End Try

        End If
    End Function

   

    Public Sub LogError(ByVal ErrorMessage As String)


    End Sub

    Public Function ConnectToSQLCeDB()

        ConnectToSQLCeDB = True


        ' The file's whole text goes through CBool, so "True" returns False and "False" returns
        ' True; a missing file, or text that CBool cannot convert, throws out of this function
        ' because nothing here catches it.
        If CBool(File.ReadAllText(Application.StartupPath + "\zoe.frq")) Then

            ConnectToSQLCeDB = False
        Else

            ConnectToSQLCeDB = True

        End If

    End Function

    Public Sub SetupSortName()


        strSQL = "Select ID, FirstName, LastName, CompanyName, SortName from CustomersMain"
        Dim FN, LN, CN As String
        Dim rdc As GetData
        Dim rs As DataSet
        Dim dr As DataRow
        Try
            FN = ""
            rdc = New GetData
            rs = New DataSet
            rs = rdc.ReadData(strSQL)
            For Each dr In rs.Tables(0).Rows
                ' Only rows with no SortName yet are filled, so running this again leaves existing
                ' sort names alone; any exception ends the loop silently.
                If IsDBNull(dr!SortName) Then
                    ' Adding "" in front turns a DBNull column into an empty string, and Val("")
                    ' gives 0 for a null ID; passing False builds the sort name from the last and
                    ' first names.
                    SetupSortName2(Val("" & dr!ID), "" & dr!FirstName, "" & dr!LastName, "" & dr!CompanyName, False)
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    Private Sub SetupSortName2(ByVal ID As Integer, _
                               ByVal FirstName As String, _
                                ByVal LastName As String, _
                                ByVal CompanyName As String, _
                                ByVal CompanySort As Boolean)


        ' True sorts by company name alone, and False sorts by last name, a space, then first
        ' name.
        If CompanySort = True Then
            strSQL = "UPDATE CustomersMain SET "
            strSQL = strSQL & "SortName='" & Replace(CompanyName, "'", "''") & "'"
            strSQL = strSQL & "WHERE ID=" & ID
        Else

            strSQL = "UPDATE CustomersMain SET "
            ' Quotes are doubled for SQL, so LastName O'Neil and FirstName Ann give
            ' SortName='O''Neil Ann', which is stored as O'Neil Ann.
            strSQL = strSQL & "SortName='" & Replace(LastName, "'", "''") & " " & Replace(FirstName, "'", "''") & "'"
            strSQL = strSQL & "WHERE ID=" & ID
        End If
        RunSQL(strSQL, "SetupSortName2")
    End Sub

End Module
