Imports System.Globalization

''' <summary>The jobs of "OnlineTransfer ss 5", each run as the program runs: a child process.</summary>
Public Class OnlineTransferTests
    Private Const Done As String = "Online Transfer is Complete. You may need to click Refresh to view new appts."
    Private ReadOnly C As Integer = TransferFixture.CustomerID

    Private Shared Sub SeedStaleOnlineRows(ByVal f As TransferFixture)
        f.OnlineSql("INSERT INTO EmployeesMain (SYSAFENCustomerID, EmployeeID, FullName) VALUES (" & TransferFixture.CustomerID & ", 99, 'Gone Away')")
        f.OnlineSql("INSERT INTO EmployeesMain (SYSAFENCustomerID, EmployeeID, FullName) VALUES (777, 1, 'Other Salon')")
        f.OnlineSql("INSERT INTO SalonItemsMain (SYSAFENCustomerID, ItemID, ItemName, ItemType) VALUES (" & TransferFixture.CustomerID & ", 99, 'Old service', 'Services')")
        f.OnlineSql("INSERT INTO SalonEmployeeServiceExclusions (SYSAFENCustomerID, EmployeeID, ServiceID) VALUES (" & TransferFixture.CustomerID & ", 99, 99)")
    End Sub

    <Fact>
    Public Sub AccountCheck_WrongCustomerIDWrongPasswordOrBlankEmail_EndsBeforeAnyTransfer()
        For Each account In {New With {.ID = 9999, .Password = "pw1", .Email = "desk@salon.test", .Message = "Invalid Customer ID. If you are unsure of your customer id, please contact SYSAFEN support."},
                             New With {.ID = C, .Password = "wrong", .Email = "desk@salon.test", .Message = CStr(Nothing)},
                             New With {.ID = C, .Password = "pw1", .Email = " ", .Message = "Invalid Company Email Address. Enter a valid Company Email Address from the Settings Menu."}}
            Using f As New TransferFixture
                f.SeedSalon(email:=account.Email, localCustomerID:=account.ID, password:=account.Password)
                SeedStaleOnlineRows(f)
                Dim shown As List(Of String) = f.RunTransfer("ss", "5")
                Assert.Equal(If(account.Message Is Nothing, New String() {}, {account.Message}), shown)
                Assert.Equal({"Old name"}, f.OnlineRows("select BusinessName from BusinessSettings", "BusinessName").Select(Function(r) r(0)))
                Assert.Equal(2, f.OnlineRows("select * from EmployeesMain", "ID").Count)
            End Using
        Next
        Using f As New TransferFixture
            f.SeedSalon()
            SeedStaleOnlineRows(f)
            f.OnlineSql("DROP TABLE BusinessSettings")
            Assert.DoesNotContain(Done, f.RunTransfer("ss", "5"))
            Assert.Equal(2, f.OnlineRows("select * from EmployeesMain", "ID").Count)
        End Using
    End Sub

    <Fact>
    Public Sub Publish_SettingsEmployeesExclusionsServicesAndBookedBlocks_ReplaceTheOnlineOnes()
        Using f As New TransferFixture
            f.SeedSalon(disableMultiBooking:=True)
            SeedStaleOnlineRows(f)
            TransferFixture.LocalSql("INSERT INTO SsEmployeesServiceExclusions (EmployeeID, ServiceID) VALUES (1, 2)")
            TransferFixture.LocalSql("INSERT INTO SsEmployeesServiceExclusions (EmployeeID, ServiceID) VALUES (2, 1)")
            TransferFixture.LocalSql("INSERT INTO SsAppointmentsMain (StartDate, StartTime, EmployeeName, CustomerName, Length, Deleted) VALUES (" & TransferFixture.Day(1) & ", " & TransferFixture.Day(1, "10:00") & ", 'Ann Lee', 'Cara', 45, 0)")
            TransferFixture.LocalSql("INSERT INTO SsAppointmentsMain (StartDate, StartTime, EmployeeName, CustomerName, Length, Deleted) VALUES (" & TransferFixture.Day(30) & ", " & TransferFixture.Day(30, "14:00") & ", 'Bob Ray', 'Dee', 30, 0)")
            TransferFixture.LocalSql("INSERT INTO SsAppointmentsMain (StartDate, StartTime, EmployeeName, CustomerName, Length, Deleted) VALUES (" & TransferFixture.Day(2) & ", " & TransferFixture.Day(2, "9:00") & ", 'Ann Lee', 'Cancelled', 60, 1)")
            TransferFixture.LocalSql("INSERT INTO SsAppointmentsMain (StartDate, StartTime, EmployeeName, CustomerName, Length, Deleted) VALUES (" & TransferFixture.Day(31) & ", " & TransferFixture.Day(31, "9:00") & ", 'Ann Lee', 'Too far', 60, 0)")

            Assert.Equal({Done}, f.RunTransfer("ss", "5"))

            Assert.Equal({"Nor's Salon|9:00 AM|6:00 PM|desk@salon.test|Navy|Your booking|You booked|Confirmed|See you|Reminder|Tomorrow|New booking|A client booked|Welcome online|1"},
                         f.OnlineRows("select * from BusinessSettings where SYSAFENCustomerID=" & C, "BusinessName", "WorkdayStartTime", "WorkdayEndTime", "Email", "FontColor",
                                      "SalonCustomerBookingSummaryMessageSubject", "SalonCustomerBookingSummaryMessageBody", "SalonCustomerConfirmationMessageSubject", "SalonCustomerConfirmationMessageBody",
                                      "SalonCustomerAppointmentsReminderMessageSubject", "SalonCustomerAppointmentsReminderMessageBody", "SalonBookingSummaryMessageSubject", "SalonBookingSummaryMessageBody",
                                      "SalonApptWebMsg", "DisableMultiBooking").Select(Function(r) String.Join("|", r)))
            Assert.Equal({C & "|Ann Lee|ann@salon.test|0|1|9:00 AM|5:00 PM|1|0|0||", C & "|Bob Ray|bob@salon.test|0|0|||0|1|1|8:00 AM|2:00 PM", "777|Other Salon||||||||||"},
                         f.OnlineRows("select * from EmployeesMain order by SYSAFENCustomerID desc, EmployeeID", "SYSAFENCustomerID", "FullName", "Email", "SundayWork", "MondayWork", "MondayStartTime", "MondayEndTime",
                                      "TuesdayWork", "WednesdayWork", "SaturdayWork", "SaturdayStartTime", "SaturdayEndTime").Select(Function(r) String.Join("|", r)))
            Assert.Equal({"1|2", "2|1"}, f.OnlineRows("select * from SalonEmployeeServiceExclusions order by EmployeeID", "EmployeeID", "ServiceID").Select(Function(r) String.Join("|", r)))
            Assert.Equal({"S1|Cut|Services|30|25", "S2|Color|Services|90|80.5"}, f.OnlineRows("select * from SalonItemsMain order by ItemCode", "ItemCode", "ItemName", "ItemType", "OnlineDuration", "Price").Select(Function(r) String.Join("|", r)))
            Dim blocks = f.OnlineRows("select * from EmployeeTimeScheduled order by ID", "SYSAFENCustomerID", "EmployeeName", "CustomerName", "DateSched", "TimeBlockedOut")
            Assert.Equal({C & "|Ann Lee|Cara|" & Date.Today.AddDays(1).ToString("M/d/yyyy 0:00", CultureInfo.InvariantCulture) & "|10:00", "|||10:15", "|||10:30",
                          C & "|Bob Ray|Dee|" & Date.Today.AddDays(30).ToString("M/d/yyyy 0:00", CultureInfo.InvariantCulture) & "|14:00", "|||14:15"},
                         blocks.Select(Function(r, i) If(i = 0 OrElse i = 3, String.Join("|", r(0), r(1), r(2), r(3)), "||") & "|" & CDate(r(4)).ToString("H:mm", CultureInfo.InvariantCulture)))
        End Using
    End Sub

    <Fact>
    Public Sub Download_RequestsComeDownIntoSsAppointmentsDownloaded_AndAreRemovedOnline_NoBlocksWithoutDisableMultiBooking()
        Using f As New TransferFixture
            f.SeedSalon(disableMultiBooking:=False)
            TransferFixture.LocalSql("INSERT INTO SsAppointmentsMain (StartDate, StartTime, EmployeeName, CustomerName, Length, Deleted) VALUES (" & TransferFixture.Day(1) & ", " & TransferFixture.Day(1, "10:00") & ", 'Ann Lee', 'Cara', 45, 0)")
            f.OnlineSql("INSERT INTO SalonAppointmentRequests (SYSAFENCustomerID, Email, CustomerName, ContactPhone, EmployeeID, RequestedDate, RequestedTime, ServiceID1, ServiceID2, ServiceID3, ServiceID4, ServiceID5) VALUES (" & C & ", 'eve@mail.test', 'Eve O''Hara', '555-1000', 1, " & TransferFixture.Day(3) & ", " & TransferFixture.Day(3, "11:00") & ", 1, 2, 0, 0, 0)")
            f.OnlineSql("INSERT INTO SalonAppointmentRequests (SYSAFENCustomerID, Email, CustomerName, ContactPhone, EmployeeID, RequestedDate, RequestedTime, ServiceID1, ServiceID2, ServiceID3, ServiceID4, ServiceID5) VALUES (" & C & ", 'fay@mail.test', 'Fay', '555-2000', 2, " & TransferFixture.Day(4) & ", " & TransferFixture.Day(4, "15:30") & ", 2, 0, 0, 0, 0)")
            f.OnlineSql("INSERT INTO SalonAppointmentRequests (SYSAFENCustomerID, Email, CustomerName, ContactPhone, EmployeeID, RequestedDate, RequestedTime, ServiceID1, ServiceID2, ServiceID3, ServiceID4, ServiceID5) VALUES (777, 'x@mail.test', 'Other', '1', 1, " & TransferFixture.Day(3) & ", " & TransferFixture.Day(3, "9:00") & ", 1, 0, 0, 0, 0)")

            Assert.Equal({Done}, f.RunTransfer("ss", "5"))

            Dim d3 As String = Date.Today.AddDays(3).ToString("M/d/yyyy", CultureInfo.InvariantCulture), d4 As String = Date.Today.AddDays(4).ToString("M/d/yyyy", CultureInfo.InvariantCulture)
            Assert.Equal({"eve@mail.test|Eve O'Hara|555-1000|1|" & d3 & " 0:00|" & d3 & " 11:00|1|2|0|0", "fay@mail.test|Fay|555-2000|2|" & d4 & " 0:00|" & d4 & " 15:30|2|0|0|0"},
                         f.LocalRows("select * from SsAppointmentsDownloaded order by ID", "EmailAddress", "CustomerName", "ContactPhone", "EmployeeID", "StartDate", "StartTime", "Service1ID", "Service2ID", "Service5ID", "Booked").Select(Function(r) String.Join("|", r)))
            Assert.Equal({"Other"}, f.OnlineRows("select * from SalonAppointmentRequests", "CustomerName").Select(Function(r) r(0)))
            Assert.Empty(f.OnlineRows("select * from EmployeeTimeScheduled", "ID"))
        End Using
    End Sub

    <Fact>
    Public Sub Download_ARequestThatCannotComeDown_StaysOnlineWithThoseAfterIt()
        Using f As New TransferFixture
            f.SeedSalon(disableMultiBooking:=False)
            For Each request As String In {"'eve@mail.test', 'Eve', '555-1000'", "'gus@mail.test', 'Gus', NULL", "'fay@mail.test', 'Fay', '555-2000'"}
                f.OnlineSql("INSERT INTO SalonAppointmentRequests (SYSAFENCustomerID, Email, CustomerName, ContactPhone, EmployeeID, RequestedDate, RequestedTime, ServiceID1, ServiceID2, ServiceID3, ServiceID4, ServiceID5) VALUES (" & C & ", " & request & ", 1, " & TransferFixture.Day(3) & ", " & TransferFixture.Day(3, "11:00") & ", 1, 0, 0, 0, 0)")
            Next

            Assert.Contains(Done, f.RunTransfer("ss", "5"))

            Assert.Equal({"Eve"}, f.LocalRows("select * from SsAppointmentsDownloaded", "CustomerName").Select(Function(r) r(0)))
            Assert.Equal({"Gus", "Fay"}, f.OnlineRows("select * from SalonAppointmentRequests order by ID", "CustomerName").Select(Function(r) r(0)))
        End Using
    End Sub

    <Fact>
    Public Sub ReportsTransfer_CopiesUnuploadedSalesAndNext31DaysAppointments()
        Using f As New TransferFixture
            f.SeedSalon(onlineReports:=True)
            f.OnlineSql("INSERT INTO SalonRptsAppts (SYSAFENCustomerID, CustomerName) VALUES (" & C & ", 'Stale')")
            TransferFixture.LocalSql("INSERT INTO CustomersMain (FirstName, LastName) VALUES ('Gil', 'Moe')")
            TransferFixture.LocalSql("INSERT INTO SalesMain (DateOfSale, CustomerID, OrderID, EmployeeID1, EmployeeID2, TotalAmount, TotalAmountWithTax, PaymentType, OrderType, Uploaded) VALUES (" & TransferFixture.Day(-1) & ", 1, 11, 1, 2, 40, 43.2, 'Cash', 'Sale', 0)")
            TransferFixture.LocalSql("INSERT INTO SalesMain (DateOfSale, CustomerID, OrderID, EmployeeID1, TotalAmount, TotalAmountWithTax, PaymentType, OrderType, Uploaded) VALUES (" & TransferFixture.Day(0) & ", 1, 12, 2, 25, 27, 'Credit', 'Sale', 0)")
            TransferFixture.LocalSql("INSERT INTO SalesMain (DateOfSale, CustomerID, OrderID, EmployeeID1, TotalAmount, Uploaded) VALUES (" & TransferFixture.Day(-5) & ", 1, 10, 1, 99, 1)")
            Dim appt As String = "INSERT INTO SsAppointmentsMain (StartDate, StartTime, CustomerID, CustomerName, ContactPhone, EmployeeName, CellColor, Length, Deleted, Service1ID, Service1Name, Service2ID, Service2Name, Service3ID, Service3Name, Service4ID, Service4Name, Service5ID, Service5Name, ServiceDescription, Notes) VALUES ("
            TransferFixture.LocalSql(appt & TransferFixture.Day(0) & ", " & TransferFixture.Day(0, "9:00") & ", 1, 'Gil Moe', '555-3000', 'Ann Lee', 255, 30, 0, 1, 'Cut', 0, '', 0, '', 0, '', 0, '', 'Cut', 'Short')")
            TransferFixture.LocalSql(appt & TransferFixture.Day(30) & ", " & TransferFixture.Day(30, "13:00") & ", 1, 'Gil Moe', '555-3000', 'Bob Ray', 128, 90, 0, 2, 'Color', 1, 'Cut', 0, '', 0, '', 0, '', 'Color and cut', '')")
            TransferFixture.LocalSql(appt & TransferFixture.Day(31) & ", " & TransferFixture.Day(31, "13:00") & ", 1, 'Gil Moe', '555-3000', 'Bob Ray', 1, 30, 0, 1, 'Cut', 0, '', 0, '', 0, '', 0, '', '', '')")
            TransferFixture.LocalSql(appt & TransferFixture.Day(2) & ", " & TransferFixture.Day(2, "13:00") & ", 1, 'Gil Moe', '555-3000', 'Bob Ray', 1, 30, 1, 1, 'Cut', 0, '', 0, '', 0, '', 0, '', '', '')")

            Assert.Equal({Done}, f.RunTransfer("ss", "5"))

            Assert.Equal({C & "|11|Gil Moe|Ann Lee|Bob Ray|40|43.2|Cash", C & "|12|Gil Moe|Bob Ray|Unknown|25|27|Credit"},
                         f.OnlineRows("select * from SalesMain order by OrderID", "SYSAFENCustomerID", "OrderID", "CustomerName", "EmployeeName1", "EmployeeName2", "TotalAmount", "TotalAmountWithTax", "PaymentType").Select(Function(r) String.Join("|", r)))
            Assert.Equal({C & "|" & Date.Today.ToString("M/d/yyyy", CultureInfo.InvariantCulture) & " 9:00|Gil Moe|555-3000|255|30|1||Cut|Short", C & "|" & Date.Today.AddDays(30).ToString("M/d/yyyy", CultureInfo.InvariantCulture) & " 13:00|Gil Moe|555-3000|128|90|2|Cut|Color and cut|"},
                         f.OnlineRows("select * from SalonRptsAppts order by ID", "SYSAFENCustomerID", "StartTime", "CustomerName", "ContactPhone", "CellColor", "Length", "Service1ID", "Service2Name", "ServiceDescription", "Notes").Select(Function(r) String.Join("|", r)))
        End Using
    End Sub

    <Fact>
    Public Sub ReportsTransfer_CopiesASaleOnceItsInsertSucceeds_AndNotAgain()
        Using f As New TransferFixture
            f.SeedSalon(onlineReports:=True)
            TransferFixture.LocalSql("INSERT INTO SalesMain (DateOfSale, OrderID, TotalAmount, Uploaded) VALUES (" & TransferFixture.Day(0) & ", 11, 40, 0)")
            f.OnlineSql("ALTER TABLE SalesMain RENAME TO SalesMainAway")
            Assert.Contains(Done, f.RunTransfer("ss", "5"))
            f.OnlineSql("ALTER TABLE SalesMainAway RENAME TO SalesMain")

            Assert.Equal({Done}, f.RunTransfer("ss", "5"))
            Assert.Equal({Done}, f.RunTransfer("ss", "5"))

            Assert.Equal({"11"}, f.OnlineRows("select * from SalesMain", "OrderID").Select(Function(r) r(0)))
        End Using
    End Sub

    <Fact>
    Public Sub WrongArguments_NoneOrOtherInitials_ExitWithoutTouchingEitherDatabase()
        For Each args In New String()() {New String() {}, New String() {"sa", "5"}}
            Using f As New TransferFixture
                f.SeedSalon()
                SeedStaleOnlineRows(f)
                f.OnlineSql("INSERT INTO SalonAppointmentRequests (SYSAFENCustomerID, CustomerName, EmployeeID, ServiceID1, ServiceID2, ServiceID3, ServiceID4, ServiceID5) VALUES (" & C & ", 'Eve', 1, 1, 0, 0, 0, 0)")

                Assert.Empty(f.RunTransfer(args))

                Assert.Equal({"Old name"}, f.OnlineRows("select BusinessName from BusinessSettings", "BusinessName").Select(Function(r) r(0)))
                Assert.Equal({"Gone Away", "Other Salon"}, f.OnlineRows("select * from EmployeesMain order by ID", "FullName").Select(Function(r) r(0)))
                Assert.Single(f.OnlineRows("select * from SalonAppointmentRequests", "ID"))
                Assert.Empty(f.LocalRows("select * from SsAppointmentsDownloaded", "ID"))
            End Using
        Next
    End Sub
End Class
