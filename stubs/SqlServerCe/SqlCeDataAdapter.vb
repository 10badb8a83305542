' Stand-in for SQL Server Compact's SqlCeDataAdapter and SqlCeCommandBuilder: fills tables from SqlCeCommand and inserts added rows.
Namespace System.Data.SqlServerCe

    Public Class SqlCeDataAdapter
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Friend SelectCommand As SqlCeCommand
        Friend Builder As SqlCeCommandBuilder

        Public Sub New(ByVal selectCommand As SqlCeCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As SqlCeConnection)
            SelectCommand = New SqlCeCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Fill(dataSet, "Table")
        End Function

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            If Not dataSet.Tables.Contains(srcTable) Then dataSet.Tables.Add(srcTable)
            Return Fill(dataSet.Tables(srcTable))
        End Function

        ''' <summary>Opens the connection for the fill when it is closed, and closes it again.</summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim connection As SqlCeConnection = SelectCommand.Connection
            Dim opened As Boolean = connection.Sqlite Is Nothing
            If opened Then connection.Open()
            Try
                Dim reader As SqlCeDataReader = SelectCommand.ExecuteReader()
                Dim rows As New List(Of Object())
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    For i As Integer = 0 To values.Length - 1
                        values(i) = reader.Value(i)
                    Next
                    rows.Add(values)
                End While
                Dim names(reader.FieldCount - 1) As String
                For i As Integer = 0 To reader.FieldCount - 1
                    names(i) = reader.Name(i)
                    If Not dataTable.Columns.Contains(reader.Name(i)) Then
                        dataTable.Columns.Add(reader.Name(i), SqlCeSql.ColumnType(reader.DeclaredType(i), rows, i))
                    End If
                Next
                reader.Close()
                dataTable.BeginLoadData()
                For Each values As Object() In rows
                    Dim row As DataRow = dataTable.NewRow()
                    For i As Integer = 0 To values.Length - 1
                        row(names(i)) = values(i)
                    Next
                    dataTable.Rows.Add(row)
                Next
                dataTable.EndLoadData()
                dataTable.AcceptChanges()
                Return rows.Count
            Finally
                If opened Then connection.Close()
            End Try
        End Function

        ''' <summary>
        ''' Writes the table's added rows with the command builder's INSERT. Like SQL Server
        ''' Compact's builder on tables without a primary key, it makes no UPDATE or DELETE.
        ''' </summary>
        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim table As DataTable = dataSet.Tables(srcTable)
            Dim count As Integer = 0
            For Each row As DataRow In table.Rows
                If row.RowState = DataRowState.Added Then
                    If Builder Is Nothing Then Throw New InvalidOperationException("Update requires a valid InsertCommand when passed DataRow collection with new rows.")
                    Builder.Insert(row)
                    count += 1
                ElseIf row.RowState <> DataRowState.Unchanged Then
                    Throw New InvalidOperationException("Dynamic SQL generation is not supported against a SelectCommand that does not return any key column information.")
                End If
            Next
            table.AcceptChanges()
            Return count
        End Function

    End Class

    Public Class SqlCeCommandBuilder

        Private ReadOnly _adapter As SqlCeDataAdapter

        Public Sub New(ByVal adapter As SqlCeDataAdapter)
            _adapter = adapter
            adapter.Builder = Me
        End Sub

        ''' <summary>Inserts the row's columns, all but the table's IDENTITY column, into the select's table.</summary>
        Friend Sub Insert(ByVal row As DataRow)
            Dim connection As SqlCeConnection = _adapter.SelectCommand.Connection
            Dim opened As Boolean = connection.Sqlite Is Nothing
            If opened Then connection.Open()
            Try
                Dim table As String = SqlCeSql.SelectTable(_adapter.SelectCommand.CommandText)
                Dim identity As String = SqlCeSql.IdentityColumn(connection.Sqlite, table)
                Dim names As New List(Of String), marks As New List(Of String)
                Dim insert As New SqlCeCommand("", connection)
                For Each column As DataColumn In row.Table.Columns
                    If Not column.ColumnName.Equals(identity, StringComparison.OrdinalIgnoreCase) Then
                        names.Add("[" & column.ColumnName & "]")
                        marks.Add("@p" & marks.Count)
                        insert.Parameters.AddWithValue(marks(marks.Count - 1), row(column))
                    End If
                Next
                insert.CommandText = "INSERT INTO [" & table & "] (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", marks) & ")"
                insert.ExecuteNonQuery()
            Finally
                If opened Then connection.Close()
            End Try
        End Sub

    End Class

End Namespace
