' Shows bar code labels: when the viewer loads, every row of the rptBarCodeLabels table is read
' into a DataSet, which becomes the data source of a frmRptBarCodeLabels report that the viewer
' then displays.
Imports System.Data
Imports System.Data.SqlServerCe
Imports System.Reflection
Public Class frmRptBarCodeLabelsShow
    Dim ds As DataSet
    Dim ds2 As DataSet
    Dim ds3 As DataSet
    Dim ds4 As DataSet
    Dim ds5 As DataSet
    Dim ds6 As DataSet
    Dim cn As SqlCeConnection         'database connection
    Dim cmd As SqlCeCommand           'SQLServer Command
    Dim cmd2 As SqlCeCommand
    Dim dr As SqlCeDataReader
    Dim cb As SqlCeCommandBuilder
    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        ConnectToDB2()
    End Sub


    ''' <summary>
    ''' The DataSet can be used after the Using blocks dispose the connections, because Fill opens
    ''' and closes the connection itself and has already copied the rows into ds.
    ''' </summary>
    Private Sub ConnectToDB2()
        Try

            Using cn2 As New SqlCeConnection(strPublicConnectionString)

            Using cn3 As New SqlCeConnection(strPublicConnectionString)
            Using cn4 As New SqlCeConnection(strPublicConnectionString)
            Using daBarCodeLabels As New SqlCeDataAdapter("select * from rptBarCodeLabels", cn2)
          
            ds = New DataSet
         
            daBarCodeLabels.Fill(ds, "rptBarCodeLabels")
            End Using
            End Using
            End Using
            End Using
         
            Dim rpt5 As New frmRptBarCodeLabels
            rpt5.SetDataSource(ds)
         
            CrystalReportViewer1.ReportSource = rpt5
         
        Catch ex As Exception
            strPublicProcedureName = MethodBase.GetCurrentMethod.Name 'Gets the current procedures name
            ' Errors are only logged, so on failure the viewer keeps no report source.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
End Class
