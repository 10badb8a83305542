''' <summary>
''' Serves as a navigation menu that keeps no state of its own. On load it resizes itself to the
''' shared intPublicResizeWidth and intPublicResizeHeight values. Each view or edit button only
''' calls the matching Load method on frmMain (LoadAppts, LoadServices, LoadProducts, LoadClients or
''' LoadSalesTickets), leaving the rest of the work to that form. The manual button takes the folder
''' of the running assembly's file, appends \ssmanual.pdf, and passes that full path to
''' RunExternalProgram, so the PDF is expected in the same folder as the assembly.
''' </summary>
Public Class frmHome

    Private Sub frmHome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Size = New Size(intPublicResizeWidth, intPublicResizeHeight)


    End Sub

    Private Sub btnTodaysAppointments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTodaysAppointments.Click

        ' Go to the TODAY'S APPOINTMENTS form
        frmMain.LoadAppts()

    End Sub

    Private Sub btnViewEditServices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewEditServices.Click

        frmMain.LoadServices()


    End Sub

    Private Sub btnViewEditProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewEditProducts.Click

        frmMain.LoadProducts()

    End Sub

    Private Sub btnViewEditClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewEditClients.Click

        frmMain.LoadClients()


    End Sub

    Private Sub btnViewEditSalesTickets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewEditSalesTickets.Click

        frmMain.LoadSalesTickets()

    End Sub

    Private Sub btnViewPrintManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewPrintManual.Click


        ' Find the FOLDER that the application is runnning from
        ' can't figure out why just "Application.StartupPath" doesn't work, but it doesn't!

        Dim strFullyQualifiedPathName As String = _
            System.IO.Path.GetDirectoryName( _
                System.Reflection.Assembly.GetExecutingAssembly().Location _
                )

        Call RunExternalProgram(strFullyQualifiedPathName & "\ssmanual.pdf")


    End Sub


End Class
