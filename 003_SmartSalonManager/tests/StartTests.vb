Public Class StartTests
    <Fact>
    Public Sub FirstRunStartsTrial()
        FreshDatabase()
        Answer(Of frmToolsUnregisteredSoftware)(Sub(f) f.btnContinue.PerformClick())
        Answer(Of frmSettingsMain)(Sub(f) f.Close())
        Dim main As frmMain = StartProgram()
        Assert.True(main.Visible)
        Assert.Equal(1, CInt(New DBGetSet().GetRecordCount("select ID from SettingsMain")))
    End Sub
End Class
