' Makes sure that a set of named tables and their columns are in place, one public Sub per table.
' Each Sub stores the table name in the module-level strTableName and passes it to CreateTable. It
' then passes the same name, with a column name, to typed helpers such as TextField, NumericField,
' MemoField, DateField, BooleanField, CurrencyField and NumericDecimalField. Every Sub wraps its
' calls in one Try, so a helper that throws skips the rest of that table's columns. LogError then
' records the Sub's name and the message, and the caller is never told of the failure.
Partial Module modCheckTables

    ''' <summary>
    ''' Shared by every Sub in the module. Each Sub assigns it before its first helper call, so all
    ''' calls within one Sub get the same table name and a value from an earlier Sub is never
    ''' reused.
    ''' </summary>
    Dim strTableName As String

    ''' <summary>
    ''' Passes one numeric column and one text column for this table. The numeric AppointmentID is
    ''' what ties a row to its appointment, since the table has no other key column.
    ''' </summary>
    Public Sub AppointmentsServices()

        Try

            strTableName = "AppointmentsServices"

            ' In every Sub here, CreateTable is called before any column helper, so each helper
            ' receives a table name that CreateTable has already been given.
            CreateTable(strTableName)

            NumericField(strTableName, "AppointmentID")

            TextField(strTableName, "ServiceName", 50)

        Catch ex As Exception
            ' GetCurrentMethod is evaluated inside the Catch of the enclosing Sub, so it yields
            ' that Sub's name. A failure here logs "modCheckTables: AppointmentsServices: "
            ' followed by the message and a trailing space, and then the Sub returns normally.
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Has no numeric link column. CategoryColor goes through NumericField, so the color is handed
    ''' over as a number, not as text.
    ''' </summary>
    Public Sub CategoriesMainSc()

        Try

            strTableName = "CategoriesMainSc"

            CreateTable(strTableName)

            TextField(strTableName, "CategoryName", 50)

            NumericField(strTableName, "CategoryColor")


        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Item rows are linked to a customer through the numeric CustomerID. Each item field is a
    ''' separate TextField call with its own size argument, for example 100 for one MakeModel call
    ''' and 250 for ImageName.
    ''' </summary>
    Public Sub CustomersItems()

        Try

            strTableName = "CustomersItems"

            CreateTable(strTableName)

            NumericField(strTableName, "CustomerID")

            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "Make", 50)
            TextField(strTableName, "Model", 50)
            TextField(strTableName, "MakeModel", 100)
            TextField(strTableName, "MakeModel", 50)
            TextField(strTableName, "SerialNumber", 50)
            TextField(strTableName, "ExtraField1", 50)
            TextField(strTableName, "ExtraField2", 50)
            TextField(strTableName, "ExtraField3", 50)
            TextField(strTableName, "ExtraField4", 50)

            ' Unlike TextField, MemoField takes no size argument. The free-form Notes column is
            ' therefore sent without a length.
            MemoField(strTableName, "Notes")

            ' AppID uses a size of 20 here and in most tables below. EmployeesMain is the
            ' exception and passes 50.
            TextField(strTableName, "AppID", 20)

            TextField(strTableName, "ImageName", 250)

            ' The Upload and Uploaded pair of BooleanField calls is repeated in CustomersMain,
            ' CustomersVehicles and EmployeesMain.
            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Has the same layout as CustomerNotes further down, but NoteType is given a size of 25 here
    ''' and 50 there. A change to one table's layout does not carry over to the other.
    ''' </summary>
    Public Sub CustomersNotes()

        Try

            strTableName = "CustomersNotes"

            CreateTable(strTableName)

            DateField(strTableName, "DateEntered")

            NumericField(strTableName, "CustomerID")

            TextField(strTableName, "Subject", 50)

            MemoField(strTableName, "Details")

            TextField(strTableName, "NoteType", 25)

            TextField(strTableName, "AppID", 20)

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' This is the longest column list in the module, and every call sits inside the same Try. If,
    ''' for example, the CurrencyField call for Payments throws, every helper after it down to
    ''' SortName is skipped and only one log line is written.
    ''' </summary>
    Public Sub CustomersMain()

        Try

            strTableName = "CustomersMain"

            CreateTable(strTableName)

            ' OnlineCustID is numeric and comes before the descriptive text columns.
            ' CustomersVehicles and EmployeesMain also start with this column.
            NumericField(strTableName, "OnlineCustID")

            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "CompanyName", 50)
            TextField(strTableName, "FirstName", 50)
            TextField(strTableName, "LastName", 50)
            ' FullName and SortName are given a size of 100 and CityStateZip 150. Most other text
            ' columns in this table use 50.
            TextField(strTableName, "FullName", 100)
            TextField(strTableName, "Category", 50)
            TextField(strTableName, "HomePhone", 50)
            TextField(strTableName, "WorkPhone", 50)
            TextField(strTableName, "CellPhone", 50)

            TextField(strTableName, "Pager", 50)
            TextField(strTableName, "ContactPhone", 50)
            TextField(strTableName, "Street", 50)
            TextField(strTableName, "Street2", 50)
            TextField(strTableName, "Street3", 50)
            TextField(strTableName, "City", 50)
            TextField(strTableName, "State", 50)
            TextField(strTableName, "PostalCode", 50)
            TextField(strTableName, "Email", 50)

            DateField(strTableName, "FirstVisit")

            DateField(strTableName, "Birthday")
            DateField(strTableName, "Anniversary")
            DateField(strTableName, "SpecialDay")

            ' Payments and BillChargeLimit go through CurrencyField. PartsMarkup and LaborRate,
            ' further down, are passed to TextField with size 50.
            CurrencyField(strTableName, "Payments")

            MemoField(strTableName, "Comments")

            TextField(strTableName, "CityStateZip", 150)
            TextField(strTableName, "ReferredBy", 50)
            TextField(strTableName, "TaxID", 50)

            TextField(strTableName, "PartsMarkup", 50)
            TextField(strTableName, "LaborRate", 50)

            BooleanField(strTableName, "TaxExempt")

            ' Website is a memo column here and in SalesContactsMainSd, so no length is passed for
            ' it.
            MemoField(strTableName, "Website")

            ' The Bill-prefixed columns make up a second address block alongside Street, City,
            ' State and PostalCode. BillChargeLimit sits in the middle of the block as a currency
            ' column.
            TextField(strTableName, "AccountNumber", 50)
            TextField(strTableName, "BillName", 50)
            TextField(strTableName, "BillStreet", 50)
            TextField(strTableName, "BillCity", 50)
            TextField(strTableName, "BillState", 50)
            TextField(strTableName, "BillPostalCode", 50)

            CurrencyField(strTableName, "BillChargeLimit")

            TextField(strTableName, "BillAttention", 50)
            TextField(strTableName, "BillTerms", 50)

            TextField(strTableName, "TaxExemptID", 50)
            TextField(strTableName, "Terms", 50)

            BooleanField(strTableName, "EnableOnline")

            ' The login-related columns, including LastLogin, are all text of size 50, so
            ' LastLogin is not a DateField.
            TextField(strTableName, "LID", 50)
            TextField(strTableName, "Password", 50)
            TextField(strTableName, "LastLogin", 50)

            NumericField(strTableName, "PreferredEmployeeID")

            ' Each discount category gets its own NumericField call, so a new category needs one
            ' more call here.
            NumericField(strTableName, "PartsDiscount")
            NumericField(strTableName, "LaborDiscount")
            NumericField(strTableName, "ProductDiscount")
            NumericField(strTableName, "ServiceDiscount")
            NumericField(strTableName, "OtherDiscount")

            MemoField(strTableName, "ImageName")

            TextField(strTableName, "Gender", 50)

            BooleanField(strTableName, "EnableApptMessage")

            MemoField(strTableName, "ApptMessage")

            NumericField(strTableName, "LoyaltyPoints")
            TextField(strTableName, "AppID", 20)

            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")

            ' The three image columns are memo columns, like ImageName above. They carry no length
            ' limit, unlike ImageName in CustomersItems, which is text of size 250.
            MemoField(strTableName, "ImageNameMain")
            MemoField(strTableName, "ImageNameBefore")
            MemoField(strTableName, "ImageNameAfter")

            BooleanField(strTableName, "EnableCustomerApptMsg")
            MemoField(strTableName, "CustomerApptMessage")

            TextField(strTableName, "AgeGroup", 20)
            TextField(strTableName, "SkinType", 20)

            DateField(strTableName, "FirstVisit")
            DateField(strTableName, "LastVisit")

            NumericField(strTableName, "IdentificationNumber")

            'S160720 =====================================
            BooleanField(strTableName, "UseBillingInformation")

            ' CompanyNameDefault is a boolean and SortName a text column of size 100, the same
            ' size given to FullName.
            BooleanField(strTableName, "CompanyNameDefault")
            TextField(strTableName, "SortName", 100)

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Takes the contact columns of CustomersMain up to Email, with a single Street line and no
    ''' numeric link column. It adds Notes, CityStateZip, ReferredBy, Website and Gender.
    ''' </summary>
    Public Sub SalesContactsMainSd()

        Try

            strTableName = "SalesContactsMainSd"

            CreateTable(strTableName)

            TextField(strTableName, "CompanyName", 50)
            TextField(strTableName, "FirstName", 50)
            TextField(strTableName, "LastName", 50)
            TextField(strTableName, "FullName", 100)
            TextField(strTableName, "Category", 50)
            TextField(strTableName, "HomePhone", 50)
            TextField(strTableName, "WorkPhone", 50)
            TextField(strTableName, "CellPhone", 50)

            TextField(strTableName, "Pager", 50)
            TextField(strTableName, "ContactPhone", 50)
            TextField(strTableName, "Street", 50)
            TextField(strTableName, "City", 50)
            TextField(strTableName, "State", 50)
            TextField(strTableName, "PostalCode", 50)
            TextField(strTableName, "Email", 50)

            MemoField(strTableName, "Notes")

            TextField(strTableName, "CityStateZip", 150)
            TextField(strTableName, "ReferredBy", 50)

            MemoField(strTableName, "Website")

            TextField(strTableName, "Gender", 50)

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Has the same first four columns as CustomerNotes: DateEntered, CustomerID, Subject and
    ''' Details. It adds neither NoteType nor AppID.
    ''' </summary>
    Public Sub SalesContactsNotesSd()

        Try

            strTableName = "SalesContactsNotesSd"

            CreateTable(strTableName)

            DateField(strTableName, "DateEntered")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "Subject", 50)
            MemoField(strTableName, "Details")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Has the same column set as CustomersNotes, with a NoteType size of 50.
    ''' </summary>
    Public Sub CustomerNotes()

        Try

            strTableName = "CustomerNotes"

            CreateTable(strTableName)

            DateField(strTableName, "DateEntered")
            NumericField(strTableName, "CustomerID")
            TextField(strTableName, "Subject", 50)
            MemoField(strTableName, "Details")
            TextField(strTableName, "NoteType", 50)

            TextField(strTableName, "AppID", 20)

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Carries two numeric link columns, OnlineCustID and CustomerID. VehicleYear and
    ''' ManufactureDate are text columns of size 50, not dates or numbers.
    ''' </summary>
    Public Sub CustomersVehicles()

        Try

            strTableName = "CustomersVehicles"

            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")
            NumericField(strTableName, "CustomerID")

            TextField(strTableName, "VehicleYear", 50)
            TextField(strTableName, "Make", 50)
            TextField(strTableName, "Model", 50)
            TextField(strTableName, "ManufactureDate", 50)
            TextField(strTableName, "BodyType", 50)
            TextField(strTableName, "Engine", 50)
            TextField(strTableName, "LicensePlate", 50)

            ' Mileage goes through NumericDecimalField, not NumericField, as it does in
            ' CustomersEquipment. The two tables thus pass their mileage column the same way.
            NumericDecimalField(strTableName, "Mileage")

            TextField(strTableName, "VIN", 50)
            TextField(strTableName, "YearMakeModel", 50)

            MemoField(strTableName, "Notes")
            ' ImageName is a memo column here, while CustomersItems passes it to TextField with
            ' size 250.
            MemoField(strTableName, "ImageName")

            TextField(strTableName, "Transmission", 50)

            TextField(strTableName, "AppID", 20)

            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")

            TextField(strTableName, "Color", 50)
            TextField(strTableName, "GVW", 50)
            TextField(strTableName, "Brakes", 50)
            TextField(strTableName, "Steering", 50)
            ' Both tire pressure columns are passed a size of 5, the smallest text size in the
            ' module.
            TextField(strTableName, "TirePressureFront", 5)
            TextField(strTableName, "TirePressureRear", 5)

            'S160720 =============================================
            BooleanField(strTableName, "AirConditioning")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Both Mileage and Hours use NumericDecimalField. EquipmentName is the only column of size 250
    ''' in this table.
    ''' </summary>
    Public Sub CustomersEquipment()

        Try

            strTableName = "CustomersEquipment"

            CreateTable(strTableName)

            NumericField(strTableName, "CustomerID")

            TextField(strTableName, "EquipmentName", 250)
            TextField(strTableName, "EquipmentYear", 50)
            TextField(strTableName, "Make", 50)
            TextField(strTableName, "Model", 50)
            TextField(strTableName, "ManufactureDate", 50)

            NumericDecimalField(strTableName, "Mileage")
            NumericDecimalField(strTableName, "Hours")

            TextField(strTableName, "EIN", 50)
            TextField(strTableName, "YearMakeModel", 50)

            MemoField(strTableName, "Notes")
            MemoField(strTableName, "ImageName")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Each image row carries both CustomerID and CustomerVehicleID. This lets a row be matched to
    ''' a customer and to one of that customer's vehicles.
    ''' </summary>
    Public Sub CustomersVehiclesImagesSr()

        Try

            strTableName = "CustomersVehiclesImagesSr"

            CreateTable(strTableName)

            NumericField(strTableName, "CustomerID")

            NumericField(strTableName, "CustomerVehicleID")

            TextField(strTableName, "ImageTitle", 150)

            TextField(strTableName, "ImageName", 250)

            MemoField(strTableName, "Notes")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Rows are tied only by the numeric VehicleID, and there is no customer column. MainImage is a
    ''' per-row boolean.
    ''' </summary>
    Public Sub PersonalVehiclesImagesSr()

        Try

            strTableName = "PersonalVehiclesImagesSr"

            CreateTable(strTableName)

            NumericField(strTableName, "VehicleID")

            TextField(strTableName, "ImageTitle", 150)

            TextField(strTableName, "ImageName", 250)

            BooleanField(strTableName, "MainImage")

            MemoField(strTableName, "Notes")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' DateEntered comes first, then the name and AppID text columns.
    ''' </summary>
    Public Sub DepartmentsMain()

        Try

            strTableName = "DepartmentsMain"

            CreateTable(strTableName)

            DateField(strTableName, "DateEntered")

            TextField(strTableName, "DepartmentName", 50)
            TextField(strTableName, "AppID", 20)

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' The single memo column is keyed by the numeric OrderID.
    ''' </summary>
    Public Sub EmployeesComments()

        Try

            strTableName = "EmployeesComments"

            CreateTable(strTableName)

            NumericField(strTableName, "OrderID")
            MemoField(strTableName, "TechComments")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' This employee table holds identity, contact, login, pay, calendar, weekly schedule,
    ''' licensing and emergency contact columns. All of them run in one Try, so a throw in an early
    ''' helper skips the schedule blocks below it.
    ''' </summary>
    Public Sub EmployeesMain()

        Try

            strTableName = "EmployeesMain"

            CreateTable(strTableName)

            NumericField(strTableName, "OnlineCustID")

            TextField(strTableName, "FirstName", 50)
            TextField(strTableName, "MiddleInitial", 50)
            TextField(strTableName, "LastName", 50)
            TextField(strTableName, "FullName", 50)
            TextField(strTableName, "Address", 50)
            TextField(strTableName, "City", 50)
            TextField(strTableName, "State", 50)
            TextField(strTableName, "PostalCode", 50)
            TextField(strTableName, "Category", 50)
            MemoField(strTableName, "FullAddress")

            TextField(strTableName, "HomePhone", 50)
            TextField(strTableName, "CellPhone", 50)

            TextField(strTableName, "Email", 50)

            BooleanField(strTableName, "EnableOnline")

            ' Each commission column is passed to NumericField and then at once to
            ' ChangeNumericScale, in that order. RegularPay, OvertimePay and Salary further down
            ' get NumericField only.
            NumericField(strTableName, "ServiceCommission")
            ChangeNumericScale(strTableName, "ServiceCommission")

            NumericField(strTableName, "ProductCommission")
            ChangeNumericScale(strTableName, "ProductCommission")

            MemoField(strTableName, "ImageName")

            TextField(strTableName, "Password", 50)
            TextField(strTableName, "TechPassword", 50)
            TextField(strTableName, "LoginID", 50)
            TextField(strTableName, "SocialSecurityNumber", 50)

            TextField(strTableName, "AppID", 50)

            TextField(strTableName, "PIN", 50)

            TextField(strTableName, "XChargeMerchantID", 50)

            BooleanField(strTableName, "Inactive")

            DateField(strTableName, "BirthDate")
            DateField(strTableName, "HireDate")
            DateField(strTableName, "TerminationDate")

            DateField(strTableName, "LastReviewDate")

            NumericField(strTableName, "RegularPay")
            NumericField(strTableName, "OvertimePay")
            NumericField(strTableName, "Salary")

            TextField(strTableName, "PayPeriod", 50)
            TextField(strTableName, "PayType", 50)

            TextField(strTableName, "Status", 50)
            TextField(strTableName, "Department", 50)

            ' The NotebookSortOrder and IncludeInApptNotebook columns come in pairs per suffix,
            ' such as Fa, Ss and Sa. They are split across two groups, so adding a suffix means
            ' touching both groups.
            NumericField(strTableName, "NotebookSortOrderFa")
            NumericField(strTableName, "NotebookSortOrderSs")
            NumericField(strTableName, "NotebookSortOrderSa")
            NumericField(strTableName, "NotebookSortOrderBa")
            NumericField(strTableName, "NotebookSortOrderFo")
            NumericField(strTableName, "NotebookSortOrderAp")

            BooleanField(strTableName, "IncludeInApptNotebookSs")
            BooleanField(strTableName, "IncludeInApptNotebookSa")
            BooleanField(strTableName, "IncludeInApptNotebookAp")

            BooleanField(strTableName, "Upload")
            BooleanField(strTableName, "Uploaded")

            BooleanField(strTableName, "IncludeInApptNotebookSc")
            BooleanField(strTableName, "IncludeInApptNotebookBa")
            BooleanField(strTableName, "IncludeInApptNotebookFo")
            BooleanField(strTableName, "IncludeInApptNotebookSt")
            BooleanField(strTableName, "IncludeInApptNotebookSd")
            BooleanField(strTableName, "IncludeInApptNotebookAp")
            BooleanField(strTableName, "IncludeInApptNotebookFa")
            BooleanField(strTableName, "IncludeInApptNotebookSr")

            NumericField(strTableName, "NotebookSortOrderSc")
            NumericField(strTableName, "NotebookSortOrderSt")
            NumericField(strTableName, "NotebookSortOrderSd")
            NumericField(strTableName, "NotebookSortOrderSr")

            ' Each weekday gets one BooleanField for whether the day is worked, plus start and end
            ' text columns of size 10. A time is therefore stored as a string.
            BooleanField(strTableName, "SundayWork")
            TextField(strTableName, "SundayStartTime", 10)
            TextField(strTableName, "SundayEndTime", 10)

            BooleanField(strTableName, "MondayWork")
            TextField(strTableName, "MondayStartTime", 10)
            TextField(strTableName, "MondayEndTime", 10)

            BooleanField(strTableName, "TuesdayWork")
            TextField(strTableName, "TuesdayStartTime", 10)
            TextField(strTableName, "TuesdayEndTime", 10)

            BooleanField(strTableName, "WednesdayWork")
            TextField(strTableName, "WednesdayStartTime", 10)
            TextField(strTableName, "WednesdayEndTime", 10)

            BooleanField(strTableName, "ThursdayWork")
            TextField(strTableName, "ThursdayStartTime", 10)
            TextField(strTableName, "ThursdayEndTime", 10)

            BooleanField(strTableName, "FridayWork")
            TextField(strTableName, "FridayStartTime", 10)
            TextField(strTableName, "FridayEndTime", 10)

            BooleanField(strTableName, "SaturdayWork")
            TextField(strTableName, "SaturdayStartTime", 10)
            TextField(strTableName, "SaturdayEndTime", 10)

            ' This repeats the weekday pattern with "Online" in each name, giving a second,
            ' independent set of day flags and times.
            BooleanField(strTableName, "SundayOnlineWork")
            TextField(strTableName, "SundayOnlineStartTime", 10)
            TextField(strTableName, "SundayOnlineEndTime", 10)

            BooleanField(strTableName, "MondayOnlineWork")
            TextField(strTableName, "MondayOnlineStartTime", 10)
            TextField(strTableName, "MondayOnlineEndTime", 10)

            BooleanField(strTableName, "TuesdayOnlineWork")
            TextField(strTableName, "TuesdayOnlineStartTime", 10)
            TextField(strTableName, "TuesdayOnlineEndTime", 10)

            BooleanField(strTableName, "WednesdayOnlineWork")
            TextField(strTableName, "WednesdayOnlineStartTime", 10)
            TextField(strTableName, "WednesdayOnlineEndTime", 10)

            BooleanField(strTableName, "ThursdayOnlineWork")
            TextField(strTableName, "ThursdayOnlineStartTime", 10)
            TextField(strTableName, "ThursdayOnlineEndTime", 10)

            BooleanField(strTableName, "FridayOnlineWork")
            TextField(strTableName, "FridayOnlineStartTime", 10)
            TextField(strTableName, "FridayOnlineEndTime", 10)

            BooleanField(strTableName, "SaturdayOnlineWork")
            TextField(strTableName, "SaturdayOnlineStartTime", 10)
            TextField(strTableName, "SaturdayOnlineEndTime", 10)

            BooleanField(strTableName, "EnableOnline")

            TextField(strTableName, "Location", 50)
            TextField(strTableName, "JobTitle", 50)

            ' VehicleOperator is a boolean, and LicenseRenewalDate uses DateField. The license
            ' number and class are text of size 50.
            BooleanField(strTableName, "VehicleOperator")
            TextField(strTableName, "LicenseNumber", 50)
            TextField(strTableName, "OperatorClass", 50)
            DateField(strTableName, "LicenseRenewalDate")

            ' Emergency contact names are given a size of 75, and their phones 50.
            TextField(strTableName, "EmergencyContact1Name", 75)
            TextField(strTableName, "EmergencyContact1Phone", 50)

            TextField(strTableName, "EmergencyContact2Name", 75)
            TextField(strTableName, "EmergencyContact2Phone", 50)

            BooleanField(strTableName, "BoothRenter")

            ' PaymoverAccountToken is the last column and has a size of 250. It is skipped if any
            ' earlier helper in this Sub throws.
            TextField(strTableName, "PaymoverAccountToken", 250)

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Holds one text column of size 50 and no link column.
    ''' </summary>
    Public Sub EstimatesSymptoms()

        Try

            strTableName = "EstimatesSymptoms"

            CreateTable(strTableName)

            TextField(strTableName, "SymptomName", 50)

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Each line item links to an order through OrderID and to an estimate or invoice through
    ''' EstimatesInvoicesID. Qty and LaborHours are numeric, while the price and tax columns go
    ''' through CurrencyField.
    ''' </summary>
    Public Sub EstimatesItems()

        Try

            strTableName = "EstimatesItems"

            CreateTable(strTableName)

            NumericField(strTableName, "OrderID")
            NumericField(strTableName, "EstimatesInvoicesID")

            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)

            NumericField(strTableName, "Qty")
            NumericField(strTableName, "LaborHours")

            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")

            MemoField(strTableName, "Comments")

            ' PartCondition is the only column that EstimatesItems has and EstimatesItemsSd does
            ' not.
            TextField(strTableName, "PartCondition", 50)

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub
    ''' <summary>
    ''' Repeats the EstimatesItems columns in the same order, ending at Comments. A new column added
    ''' to one table must be added here separately.
    ''' </summary>
    Public Sub EstimatesItemsSd()

        Try

            strTableName = "EstimatesItemsSd"

            CreateTable(strTableName)

            NumericField(strTableName, "OrderID")
            NumericField(strTableName, "EstimatesInvoicesID")

            TextField(strTableName, "ItemType", 50)
            TextField(strTableName, "ItemCode", 50)
            TextField(strTableName, "ItemName", 50)

            NumericField(strTableName, "Qty")
            NumericField(strTableName, "LaborHours")

            CurrencyField(strTableName, "SinglePrice")
            CurrencyField(strTableName, "TotalPrice")
            CurrencyField(strTableName, "Tax1")
            CurrencyField(strTableName, "Tax2")

            MemoField(strTableName, "Comments")

        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ": " & ex.Message & " ")
        End Try

    End Sub

End Module
