' Fills a notes report with one customer's formula notes. The load handler clears the viewer and
' recreates the rptCustomersNotes table. When the caller and note type match, it takes the
' customer ID from frmCustomersNotes. UpdateData and WriteReportInfo then copy that customer's
' Formulas rows into the table, after which the table adapter fills and the viewer refreshes.
Imports System.Data.SqlServerCe

Public Class frmRptCustomersNotes
    Private intCustomerID As Integer
    Private strNoteType As String

    Private Sub frmRptCustomersNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ReportViewer1.Clear()
        PublicDropTable("rptCustomersNotes")
        CreateTables()
        CancelButton = btnClose
        ' Both branches copy the same ID. When neither matches, intCustomerID keeps its current
        ' value, which is 0 on a first load.
        If strPublicFrmCustomersNotesCalledFrom = "frmApptsMain" And strPublicNoteType = "Formulas" Then
            intCustomerID = frmCustomersNotes.intCustomerID
        ElseIf strPublicFrmCustomersNotesCalledFrom = "frmCustomersMod" And strPublicNoteType = "Formulas" Then
            intCustomerID = frmCustomersNotes.intCustomerID
        End If
        UpdateData()
        ' The fill must come after UpdateData so the adapter reads the rows just inserted.
        Me.rptCustomersNotesTableAdapter.Fill(Me.ReportViewerSqlCE.rptCustomersNotes)
        Me.ReportViewer1.RefreshReport()

    End Sub
    Private Sub UpdateData()
        Dim strSQL As String
        ' The ID is an Integer converted to text, so only digits and a possible minus sign reach
        ' the query.
        strSQL = "select * from CustomersNotes where CustomerID=" & CStr(intCustomerID) & " and NoteType='Formulas'"
        Try
            Using cnHist As SqlCeConnection = New SqlCeConnection(strPublicConnectionString)
                cnHist.Open()
                Dim cmdHist As SqlCeCommand
                cmdHist = New SqlCeCommand(strSQL, cnHist)
                Using drHist As SqlCeDataReader = cmdHist.ExecuteReader
                    While drHist.Read
                        ' Prefixing an empty string turns a DBNull Subject or Details into an
                        ' empty string rather than failing a string conversion.
                        Me.WriteReportInfo("" & drHist("Subject"), "" & drHist("Details"))
                    End While
                    drHist.Close()
                End Using
                cnHist.Close()
            End Using
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

        End Try

    End Sub
    ''' <summary>
    ''' Doubles each single quote so the values stay inside their SQL literals. ID is left for the
    ''' identity column to assign.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal Subject As String, ByVal Details As String)
        Dim sql As String
        sql = "Insert into rptCustomersNotes ("
        sql = sql & "Subject, "
        sql = sql & "Details "
        sql = sql & ") Values ( "
        sql = sql & "'" & Replace(Subject, "'", "''") & "',"
        sql = sql & "'" & Replace(Details, "'", "''") & "'"
        sql = sql & ")"
        RunSQL(sql, Me.Name.ToString & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    ''' <summary>
    ''' Subject holds up to 75 characters, while Details uses ntext for longer notes.
    ''' </summary>
    Public Sub CreateTables()
        Dim sql As String
        sql = "CREATE TABLE rptCustomersNotes ("
        sql = sql & "ID INTEGER IDENTITY(1,1) NOT NULL, "
        sql = sql & "Subject nvarchar(75),"
        sql = sql & "Details ntext"
        sql = sql & ")"
        RunSQL(sql, Me.Name.ToString & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()

    End Sub
End Class
