' Builds a customer-list report by rebuilding a scratch SQL Server CE table and filling a
' ReportViewer from it. On load the form drops and recreates rptCustomerList, copies every
' customer whose APPID matches into it along with the business name and a logo path, then fills
' the report dataset through the table adapter and refreshes the viewer. If the stored logo fails
' validation, a blank bitmap is written to disk first, and booCreatedBlankImage1 carries that
' choice into UpdateData, so the image step must run before rows are written.
Imports System.Data.SqlServerCe

Public Class frmRptCustomerList
    Dim ds As DataSet
    Dim cn As SqlCeConnection
    Dim cmd As SqlCeCommand
    Dim cmd2 As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder
    Dim booCreatedBlankImage1 As Boolean

    ''' <summary>
    ''' Saves a 230 by 180 white bitmap to a fixed path and sets the flag UpdateData reads to pick
    ''' that path as the logo; Save throws if the folder is absent, and nothing here catches it.
    ''' </summary>
    Private Sub CreateBlankImage1()
        Dim tmpImage As Bitmap = New Bitmap(230, 180)
        Dim tmpGraphics As Graphics = Graphics.FromImage(tmpImage)
        Dim drawBrushF As SolidBrush = New SolidBrush(Color.Red)
        Dim drawBrushG As SolidBrush = New SolidBrush(Color.Blue)
        Dim drawBrushH As SolidBrush = New SolidBrush(Color.Green)
        Dim drawBackground As SolidBrush = New SolidBrush(Color.White)
        Dim tmpPen As New Pen(Color.Black, 2)
        ' Fill the background.
        tmpGraphics.FillRectangle(drawBackground, 0, 0, 230, 180)
        tmpImage.Save("c:\CalvaTor\tmpLogo1.bmp")
        tmpPen.Dispose()
        drawBackground.Dispose()
        drawBrushH.Dispose()
        drawBrushG.Dispose()
        drawBrushF.Dispose()
        tmpGraphics.Dispose()
        tmpImage.Dispose()

        booCreatedBlankImage1 = True

    End Sub
    Private Sub frmRptCustomerList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ReportViewer1.Clear()

        If (modUtils2.ValidateImage(modPublicVars.strPublicLogo1) = False) Then
            CreateBlankImage1()
        End If

        ' Logo1 holds a file path rather than image bytes, so the local report needs external
        ' images enabled to load it.
        ReportViewer1.LocalReport.EnableExternalImages = True

        ' Lets the Esc key trigger btnClose as well as a click.
        Me.CancelButton = btnClose

        'Delete the table if it exists
        Call PublicDropTable("rptCustomerList")

        'Now, Create the tables
        Call CreateTables()
        modUtils.PauseTime(1)

        ' Order matters: the table must exist before UpdateData inserts, and rows must be written
        ' before Fill reads them back.
        Call UpdateData()
        modUtils.PauseTime(1)

        ' Points the designer-built adapter at the runtime connection string so it reads the same
        ' database the rows were written to.
        Me.rptCustomerListTableAdapter.Connection.ConnectionString = modPublicVars.strPublicConnectionString
        Me.rptCustomerListTableAdapter.Fill(Me.ReportViewerSqlCE.rptCustomerList)

        Me.ReportViewer1.RefreshReport()

    End Sub
    ''' <summary>
    ''' Every inserted row repeats the same business name and logo path, so the report can show them
    ''' from any row.
    ''' </summary>
    Private Sub UpdateData()
        'This procedure writes the customer list and Business Information into the rptCustomerList table

        Dim tmpBusinessName As String
        Dim tmpLogo1 As String

        Dim strSQL As String

        If (booCreatedBlankImage1 = True) Then
            tmpLogo1 = "c:\CalvaTor\tmpLogo1.bmp"
        Else
            tmpLogo1 = modPublicVars.strPublicLogo1
        End If
        tmpBusinessName = CStr(GetStringSetting("SettingsMain", "BusinessName"))

        strSQL = "select * from CustomersMain where APPID LIKE @AppID"

        Try
            Dim conn As New SqlCeConnection(modPublicVars.strPublicConnectionString)
            conn.Open()

            Dim cmd As New SqlCeCommand(strSQL, conn)
            ' The wildcards on both sides match any APPID containing the current ID, so an ID of 7
            ' also matches 17 and 70.
            cmd.Parameters.AddWithValue("@AppID", "%" & modPublicVars.strPublicAppID & "%")
            Dim rdr As SqlCeDataReader = cmd.ExecuteReader()

            While rdr.Read()
                ' Concatenating with an empty string turns a DBNull column into an empty string
                ' before it reaches the String parameters.
                WriteReportInfo("" & rdr("FullName"), "" & rdr("HomePhone"), "" & rdr("CellPhone"), "" & rdr("Email"), tmpBusinessName, tmpLogo1)

            End While
            rdr.Close()

            conn.Close()

        Catch ex As Exception
            modPublicVars.strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            modUtils.LogError(Me.Name.ToString & ": " & modPublicVars.strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Opens a new connection for each row; any exception is logged, only that row is lost, and the
    ''' loop in UpdateData carries on.
    ''' </summary>
    Private Sub WriteReportInfo(ByVal FullName As String, ByVal HomePhone As String, ByVal CellPhone As String, ByVal Email As String, ByVal BusinessName As String, ByVal Logo1 As String)
        Dim strSQL As String

        Try
            Using cn As New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cn.Open()

            strSQL = "Insert into rptCustomerList("
            strSQL = strSQL & "FullName, "
            strSQL = strSQL & "HomePhone, "
            strSQL = strSQL & "CellPhone, "
            strSQL = strSQL & "Email, "
            strSQL = strSQL & "BusinessName,"
            strSQL = strSQL & "Logo1"
            strSQL = strSQL & ") Values ( "

            strSQL = strSQL & "@FullName,"
            strSQL = strSQL & "@HomePhone,"
            strSQL = strSQL & "@CellPhone,"
            strSQL = strSQL & "@Email,"
            strSQL = strSQL & "@BusinessName,"
            strSQL = strSQL & "@Logo1"

            strSQL = strSQL & ")"

            cmd = New SqlCeCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@FullName", FullName)
            cmd.Parameters.AddWithValue("@HomePhone", HomePhone)
            cmd.Parameters.AddWithValue("@CellPhone", CellPhone)
            cmd.Parameters.AddWithValue("@Email", Email)
            cmd.Parameters.AddWithValue("@BusinessName", BusinessName)
            cmd.Parameters.AddWithValue("@Logo1", Logo1)
            cmd.ExecuteNonQuery()
            End Using

        Catch ex As Exception
            modPublicVars.strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            modUtils.LogError(Me.Name.ToString & ": " & modPublicVars.strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Exceptions are swallowed, so if the drop failed and the table still exists, creation
    ''' silently fails and inserts go into the existing table.
    ''' </summary>
    Public Sub CreateTables()
        Try

            Dim strSQL As String

            strSQL = "CREATE TABLE rptCustomerList ("
            strSQL = strSQL & "ID INTEGER IDENTITY(1,1) NOT NULL, "
            strSQL = strSQL & "FullName nvarchar(50),"
            strSQL = strSQL & "HomePhone nvarchar(50),"
            strSQL = strSQL & "CellPhone nvarchar(50),"
            strSQL = strSQL & "Email nvarchar(50),"
            strSQL = strSQL & "BusinessName nvarchar(50),"
            ' ntext lets the logo path exceed the 50-character limit of the other columns.
            strSQL = strSQL & "Logo1 ntext"

            strSQL = strSQL & ")"

            cn = New SqlCeConnection(modPublicVars.strPublicConnectionString)
            cn.Open()
            cmd = New SqlCeCommand(strSQL, cn)
            cmd.ExecuteNonQuery()
            cn.Close()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


End Class
