Imports System.IO
Imports FenveNor

Public Class FenveNorTests

    <Fact>
    Public Sub UpdatesNewDatabaseAndKeepsRowsOnSecondRun()
        Dim folder As String = Install()
        Assert.InRange(CInt(Rows("SELECT COUNT(*) AS N FROM sqlite_master WHERE type='table'")(0)!N), 268, 400)
        Assert.Equal(0, Rows("SELECT ID, SortName FROM CustomersMain").Count)
        Assert.Equal(0, Rows("SELECT ID FROM SettingsMain").Count)
        Assert.Equal(0, Rows("SELECT ID, ItemName, TotalPrice FROM ReturnsItemsSs").Count)
        Assert.Equal(0, Rows("SELECT ID, CustomerID, Comments FROM BaAppointmentsOnline").Count)

        RunSQL("INSERT INTO SettingsMain (BusinessName) VALUES ('Salon')", "")
        RunSQL("INSERT INTO CustomersMain (FirstName, LastName) VALUES ('Jo', 'O''Hara')", "")
        RunSQL("INSERT INTO CustomersMain (FirstName, LastName, SortName) VALUES ('Ann', 'Lee', 'Kept')", "")
        RunSQL("INSERT INTO WaitingListInService (CustomerName, ServiceID) VALUES ('Jo', 12)", "")
        Dim second As Process = StartFenveNor(folder)
        Assert.True(second.WaitForExit(180000), "FenveNor did not exit by itself")

        Dim customers As DataRowCollection = Rows("SELECT ID, SortName FROM CustomersMain ORDER BY ID")
        Assert.Equal(2, customers.Count)
        Assert.Equal("O'Hara Jo", customers(0)!SortName)
        Assert.Equal("Kept", customers(1)!SortName)
        Assert.Equal("Salon", Rows("SELECT BusinessName FROM SettingsMain")(0)!BusinessName)
        Assert.Equal(12D, Rows("SELECT ServiceID FROM WaitingListInService")(0)!ServiceID)
    End Sub

    <Fact>
    Public Sub KeepsAskingAndUpdatesNothingWhenDatabaseCannotBeOpened()
        Dim folder As String = NewDriveC()
        File.WriteAllText(DataFile(folder), "not a database")
        Dim run As Process = StartFenveNor(folder)
        Try
            Assert.False(run.WaitForExit(8000), "FenveNor gave up asking for its database")
        Finally
            run.Kill()
        End Try
        Assert.Equal("not a database", File.ReadAllText(DataFile(folder)))
    End Sub

    <Fact>
    Public Sub IdentityNumbersRowsFromOne()
        InstalledCopy()
        RunSQL("INSERT INTO CustomersMain (LastName) VALUES ('Ames')", "")
        RunSQL("INSERT INTO CustomersMain (LastName) VALUES ('Bell')", "")
        Dim customers As DataRowCollection = Rows("SELECT ID, LastName FROM CustomersMain ORDER BY ID")
        Assert.Equal(1, customers(0)!ID)
        Assert.Equal(2, customers(1)!ID)
    End Sub

    <Fact>
    Public Sub UsDatesCompareAndReadBackAsDates()
        InstalledCopy()
        RunSQL("INSERT INTO CustomersMain (LastName, Birthday) VALUES ('Jan10', '1/10/2026')", "")
        RunSQL("INSERT INTO CustomersMain (LastName, Birthday) VALUES ('Jan5', '1/5/2026')", "")
        RunSQL("INSERT INTO CustomersMain (LastName, Birthday, FirstVisit) VALUES ('Dec1', '12/1/2025 9:30:00 AM', '10:15 AM')", "")
        Dim before As DataRowCollection = Rows("SELECT LastName, Birthday FROM CustomersMain WHERE Birthday < '1/10/2026' ORDER BY Birthday")
        Assert.Equal(2, before.Count)
        Assert.Equal(New Date(2025, 12, 1, 9, 30, 0), before(0)!Birthday)
        Assert.Equal("Jan5", before(1)!LastName)
        Assert.Equal(New Date(1900, 1, 1, 10, 15, 0), Rows("SELECT FirstVisit FROM CustomersMain WHERE FirstVisit < '9:00:00 PM'")(0)!FirstVisit)
        Assert.Equal(1, Rows("SELECT ID FROM CustomersMain WHERE Birthday BETWEEN '1/6/2026' AND '1/31/2026'").Count)
    End Sub

    <Fact>
    Public Sub AlterColumnKeepsExistingData()
        InstalledCopy()
        RunSQL("INSERT INTO CustomersMain (FirstName, LoyaltyPoints) VALUES ('Maximiliana', 12.345678)", "")
        ChangeColumnSize("CustomersMain", "FirstName", 5)
        ChangeColumnSize("CustomersMain", "FirstName", 300)
        ChangeNumericScale("CustomersMain", "LoyaltyPoints")
        RunSQL("INSERT INTO CustomersMain (FirstName, LoyaltyPoints) VALUES ('" & New String("x"c, 250) & "', 12.345678)", "")
        Dim customers As DataRowCollection = Rows("SELECT FirstName, LoyaltyPoints FROM CustomersMain ORDER BY ID")
        Assert.Equal("Maximiliana", customers(0)!FirstName)
        Assert.Equal(12D, customers(0)!LoyaltyPoints)
        Assert.Equal(250, CStr(customers(1)!FirstName).Length)
        Assert.Equal(12.34568D, customers(1)!LoyaltyPoints)
    End Sub

    <Fact>
    Public Sub PlusJoinsTextAndTextComparesWithoutCase()
        InstalledCopy()
        RunSQL("INSERT INTO CustomersMain (FirstName, LastName) VALUES ('Al', 'Anderson')", "")
        RunSQL("INSERT INTO CustomersMain (FirstName, LastName) VALUES ('Bo', 'Brown')", "")
        Dim found As DataRowCollection = Rows("SELECT LastName + ', ' + FirstName AS Name FROM CustomersMain WHERE LastName LIKE '%' + 'der' + '%'")
        Assert.Equal(1, found.Count)
        Assert.Equal("Anderson, Al", found(0)!Name)
        Assert.Equal(1, Rows("SELECT ID FROM CustomersMain WHERE LastName = 'BROWN'").Count)
    End Sub

End Class
