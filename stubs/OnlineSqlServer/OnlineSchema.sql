-- Stand-in schema of the online booking database: the tables and columns that 002_OnlineTransfer reads and writes.
CREATE TABLE IF NOT EXISTS BusinessSettings (ID INTEGER PRIMARY KEY, SYSAFENCustomerID int, Password nvarchar(50), AllowApptsAccess bit, AllowReportsAccess bit,
  BusinessName nvarchar(100), WorkdayStartTime nvarchar(20), WorkdayEndTime nvarchar(20), Email nvarchar(100), FontColor nvarchar(10),
  SalonCustomerBookingSummaryMessageSubject nvarchar(100), SalonCustomerBookingSummaryMessageBody ntext,
  SalonCustomerConfirmationMessageSubject nvarchar(100), SalonCustomerConfirmationMessageBody ntext,
  SalonCustomerAppointmentsReminderMessageSubject nvarchar(100), SalonCustomerAppointmentsReminderMessageBody ntext,
  SalonBookingSummaryMessageSubject nvarchar(100), SalonBookingSummaryMessageBody ntext, SalonApptWebMsg ntext, DisableMultiBooking bit);
CREATE TABLE IF NOT EXISTS EmployeesMain (ID INTEGER PRIMARY KEY, SYSAFENCustomerID int, EmployeeID int, FirstName nvarchar(50), LastName nvarchar(50), FullName nvarchar(100), Email nvarchar(100),
  SundayWork bit, SundayStartTime nvarchar(20), SundayEndTime nvarchar(20), MondayWork bit, MondayStartTime nvarchar(20), MondayEndTime nvarchar(20),
  TuesdayWork bit, TuesdayStartTime nvarchar(20), TuesdayEndTime nvarchar(20), WednesdayWork bit, WednesdayStartTime nvarchar(20), WednesdayEndTime nvarchar(20),
  ThursdayWork bit, ThursdayStartTime nvarchar(20), ThursdayEndTime nvarchar(20), FridayWork bit, FridayStartTime nvarchar(20), FridayEndTime nvarchar(20),
  SaturdayWork bit, SaturdayStartTime nvarchar(20), SaturdayEndTime nvarchar(20));
CREATE TABLE IF NOT EXISTS SalonEmployeeServiceExclusions (ID INTEGER PRIMARY KEY, SYSAFENCustomerID int, EmployeeID int, ServiceID int);
CREATE TABLE IF NOT EXISTS SalonItemsMain (ID INTEGER PRIMARY KEY, SYSAFENCustomerID int, ItemID int, ItemCode nvarchar(50), ItemName nvarchar(100), ItemType nvarchar(50), OnlineDuration int, Price money);
CREATE TABLE IF NOT EXISTS EmployeeTimeScheduled (ID INTEGER PRIMARY KEY, SYSAFENCustomerID int, EmployeeName nvarchar(100), CustomerName nvarchar(100), DateSched datetime, ApptStartTime nvarchar(30), TimeBlockedOut nvarchar(30));
CREATE TABLE IF NOT EXISTS SalonAppointmentRequests (ID INTEGER PRIMARY KEY, SYSAFENCustomerID int, Email nvarchar(100), CustomerName nvarchar(100), ContactPhone nvarchar(30), EmployeeID int,
  RequestedDate datetime, RequestedTime datetime, ServiceID1 int, ServiceID2 int, ServiceID3 int, ServiceID4 int, ServiceID5 int);
CREATE TABLE IF NOT EXISTS SalesMain (ID INTEGER PRIMARY KEY, SYSAFENCustomerID int, DateOfSale datetime, CustomerName nvarchar(100), OrderID int, EmployeeName1 nvarchar(100), EmployeeName2 nvarchar(100),
  VehicleName nvarchar(100), TotalLaborHours float, TotalCost money, PaymentType nvarchar(50), TotalTax1 money, TotalTax2 money, TotalAmount money, TotalAmountWithTax money,
  CreditCardType nvarchar(50), CreditCardAmount money, CashAmount money, CheckAmount money, GrossProfit money, NetProfit money, OrderType nvarchar(50), Employee1Commission money, Employee2Commission money);
CREATE TABLE IF NOT EXISTS SalonRptsAppts (ID INTEGER PRIMARY KEY, SYSAFENCustomerID int, StartDate datetime, StartTime datetime, CustomerID int, CustomerName nvarchar(100), ContactPhone nvarchar(30),
  CellColor int, Length int, Service1ID int, Service1Name nvarchar(100), Service2ID int, Service2Name nvarchar(100), Service3ID int, Service3Name nvarchar(100),
  Service4ID int, Service4Name nvarchar(100), Service5ID int, Service5Name nvarchar(100), ServiceDescription ntext, Notes ntext);
