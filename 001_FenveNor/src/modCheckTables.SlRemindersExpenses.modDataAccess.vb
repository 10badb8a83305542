' Declares schema routines that each put one table name in the shared strTableName variable,
' usually call CreateTable for it, then pass that name with column names to type-specific field
' helpers (text with a width, memo, integer, decimal, currency, date, boolean). Each routine wraps
' all of its calls in a single Try, so the first call that throws skips the rest of that routine
' and is logged with the module label and the routine name. modDataAccess runs one SQL statement
' per call on a fresh connection. It picks SQL Server CE or SQL Server from strPublicDatabaseType
' and reads strPublicConnectionString. RunSQL logs every failure, while RunSQLNoError logs only on
' the SQL Server branch.
Option Explicit On

Imports System.Data.SqlClient ' Provides Connectivity to SQL Server Database
Imports System.IO ' Required for StreamReader Class
Imports System.Text ' Required for StringBuilder Class
Imports System.Data.SqlServerCe ' Provides Connectivity to Sql Server CE Database
Imports System.Collections.ObjectModel ' Requried for sending data into report

Partial Module modCheckTables

    Public Sub RemindersMainIm()
        ' One Try covers every call below, so if NumericField throws, MemoField and BooleanField
        ' are never reached and the table is left without those columns until the routine runs
        ' again.
        Try
            ' strTableName is module-level state shared with every other routine here and keeps
            ' the last assigned name after return, so the helper calls must follow this assignment
            ' within the same routine and nothing in between may reassign it.
            strTableName = "RemindersMainIm"
            ' main table - only create if new 
            CreateTable(strTableName)
            ' text field - no match so create new
            TextField(strTableName, "ReminderType", 50)
            ' Numeric integer field no match so create new
            NumericField(strTableName, "CustomerID")
            ' memo field - no match so create new
            MemoField(strTableName, "Detail")
            BooleanField(strTableName, "Dismissed")
        Catch ex As Exception
            ' The logged text joins the module label, the running method's name found by
            ' reflection, and the exception message, e.g. "modCheckTables: RemindersMainIm: "
            ' followed by the message; the exception is swallowed, so the caller carries on
            ' normally.
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ") ' Report error
        End Try
    End Sub

    ''' <summary>
    ''' Only the table itself is requested; no columns are passed to any field helper here.
    ''' </summary>
    Public Sub SettingsSl()
        Try
            strTableName = "SettingsSl"
            ' main table - only create if new 
            CreateTable(strTableName)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ") ' Report error
        End Try
    End Sub

    ''' <summary>
    ''' Column requests are grouped by section (specs, trim, purchase, engine, drive train,
    ''' insurance, registration, inspection, emissions, status, images); since one Try wraps them
    ''' all, a throwing call stops every request listed after it.
    ''' </summary>
    Public Sub VehiclesSl()
        Try
            strTableName = "VehiclesSl"
            ' main table can't create a new temp table since there
            ' are tables with foreign key reference to this table

            ' text field - no match so create new
            TextField(strTableName, "VehicleName", 100)
            ' Basic Specs
            TextField(strTableName, "Year", 20)
            ' Year, Make and Model are each given width 20, while the combined YearMakeModel
            ' column below gets 100.
            TextField(strTableName, "Make", 20)
            TextField(strTableName, "Model", 20)
            TextField(strTableName, "YearMakeModel", 100)
            TextField(strTableName, "BodyStyle", 50)
            TextField(strTableName, "VIN", 50)
            MemoField(strTableName, "NotesMain")
            'Body and Trim
            TextField(strTableName, "BodyAndTrimPaintCode", 50)
            TextField(strTableName, "BodyAndTrimInteriorCode", 50)
            TextField(strTableName, "BodyAndTrimExteriorColor", 50)
            TextField(strTableName, "BodyAndTrimInteriorColor", 50)
            TextField(strTableName, "BodyAndTrimIgnitionKeyCode", 50)
            TextField(strTableName, "BodyAndTrimDoorKey", 50)
            ' Purchased
            DateField(strTableName, "PurchaseDate")
            ' Price and odometer go through the decimal helper, unlike CurrentOdometer further
            ' down, which is a text column of width 50.
            NumericDecimalField(strTableName, "PurchasePrice")
            NumericDecimalField(strTableName, "PurchaseOdometer")
            TextField(strTableName, "PurchaseDealer", 100)
            TextField(strTableName, "PurchaseStreet", 100)
            TextField(strTableName, "PurchaseCity", 50)
            TextField(strTableName, "PurchaseState", 50)
            TextField(strTableName, "PurchasePostalCode", 20)
            TextField(strTableName, "PurchasePhone", 50)
            MemoField(strTableName, "PurchaseNotes")
            ' Engine
            TextField(strTableName, "EngineCode", 50)
            TextField(strTableName, "EngineDisplacement", 50)
            TextField(strTableName, "EngineCylinders", 50)
            TextField(strTableName, "EngineBHP", 50)
            TextField(strTableName, "EngineTorque", 50)
            TextField(strTableName, "EngineAspiration", 50)
            MemoField(strTableName, "EngineNotes")
            ' Drive Train
            TextField(strTableName, "DriveTrainTransType", 50)
            TextField(strTableName, "DriveTrainDriveRatio", 50)
            TextField(strTableName, "DriveTrainTransCode", 50)
            TextField(strTableName, "DriveTrainFrontWheelSize", 50)
            TextField(strTableName, "DriveTrainRearWheelSize", 50)
            TextField(strTableName, "DriveTrainRearTireSize", 50)
            TextField(strTableName, "DriveTrainFrontTireSize", 50)
            TextField(strTableName, "DriveTrainFrontTirePressure", 50)
            TextField(strTableName, "DriveTrainRearTirePressure", 50)
            TextField(strTableName, "DriveTrainWheelLockCode", 50)
            MemoField(strTableName, "DriveTrainNotes")
            ' Insurance
            TextField(strTableName, "InsuranceCompany", 100)
            TextField(strTableName, "InsuranceStreet", 100)
            TextField(strTableName, "InsuranceCity", 50)
            TextField(strTableName, "InsuranceState", 50)
            TextField(strTableName, "InsurancePostalCode", 50)
            TextField(strTableName, "InsuranceAgent", 50)
            TextField(strTableName, "InsurancePolicyNumber", 50)
            ' This renewal date is a text column; in the sections below, only RegistrationDate
            ' uses DateField, while the inspection and emissions expiry dates are also text.
            TextField(strTableName, "InsuranceRenewalDate", 50)
            NumericDecimalField(strTableName, "InsuranceYearlyCost")
            TextField(strTableName, "InsuranceMainPhone", 50)
            TextField(strTableName, "InsuranceCellPhone", 50)
            TextField(strTableName, "InsuranceFax", 50)
            TextField(strTableName, "InsuranceEmail", 50)
            TextField(strTableName, "InsuranceWebsite", 50)
            MemoField(strTableName, "InsuranceNotes")
            ' Registration
            TextField(strTableName, "RegistrationTitleNumber", 50)
            TextField(strTableName, "RegstrationNumber", 50)
            TextField(strTableName, "RegistrationLicensePlate", 50)
            TextField(strTableName, "RegistrationRenewalAmount", 50)
            MemoField(strTableName, "RegistrationNotes")
            DateField(strTableName, "RegistrationDate")
            ' Inspection
            TextField(strTableName, "InspectionCertNumber", 50)
            TextField(strTableName, "InspectedBy", 50)
            TextField(strTableName, "InspectionFee", 50)
            TextField(strTableName, "InspectionExpireDate", 50)
            MemoField(strTableName, "InspectionNotes")
            ' Emissions 
            TextField(strTableName, "EmissionsExpireDate", 50)
            TextField(strTableName, "EmissionsCert", 50)
            TextField(strTableName, "EmissionsCO", 50)
            TextField(strTableName, "EmissionsCO2", 50)
            TextField(strTableName, "EmissionsNOX", 50)
            TextField(strTableName, "EmissionsHC", 50)
            ' Notes
            MemoField(strTableName, "Notes")
            ' Status
            NumericDecimalField(strTableName, "PreviousOdometer")
            TextField(strTableName, "CurrentOdometer", 50)
            TextField(strTableName, "StatusOilChange", 50)
            TextField(strTableName, "StatusTuneUp", 50)
            TextField(strTableName, "StatusFuelEconomy", 50)
            ' Images
            MemoField(strTableName, "ImageName1")
            MemoField(strTableName, "ImageName2")
            NumericDecimalField(strTableName, "DesiredFuelEconomy")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ") ' Report error
        End Try
    End Sub

    ''' <summary>
    ''' Make and Model here are width 50, wider than the 20 used for columns of the same names in
    ''' VehiclesSl.
    ''' </summary>
    Public Sub VehicleMakesModelsSl()
        Try
            strTableName = "VehicleMakesModelsSl"
            ' main table - only create if new 
            CreateTable(strTableName)
            TextField(strTableName, "Make", 50)
            TextField(strTableName, "Model", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ") ' Report error
        End Try
    End Sub

    Public Sub MaintenanceRepairsSl()
        Try
            strTableName = "MaintenanceRepairsSl"
            ' main table
            CreateTable(strTableName)
            ' text field - no match so create new
            TextField(strTableName, "RepairDate", 50)
            TextField(strTableName, "RepairType", 50)
            ' VehicleID is text here but is requested through NumericField in RemindersMainSe, so
            ' matching rows across the two tables needs a conversion.
            TextField(strTableName, "VehicleID", 50)
            TextField(strTableName, "Description", 50)
            TextField(strTableName, "Mechanic", 50)
            TextField(strTableName, "Garage", 50)
            TextField(strTableName, "Labor", 50)
            TextField(strTableName, "Parts", 50)
            TextField(strTableName, "Misc", 50)
            TextField(strTableName, "Total", 50)
            TextField(strTableName, "OdometerIn", 50)
            TextField(strTableName, "OdometerOut", 50)
            TextField(strTableName, "InvoicePicture", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ") ' Report error
        End Try
    End Sub

    Public Sub RepairPartsSl()
        Try
            strTableName = "RepairPartsSl"
            ' main table
            CreateTable(strTableName)
            ' text field - no match so create new
            TextField(strTableName, "PartName", 50)
            TextField(strTableName, "PartNumber", 50)
            ' AmountPaid and TaxPaid use the decimal helper, whereas ExpensesSe requests its own
            ' AmountPaid through CurrencyField.
            NumericDecimalField(strTableName, "AmountPaid") ' numeric decimal 
            NumericDecimalField(strTableName, "TaxPaid") ' numeric decimal 
            ' SupplierID goes through the integer helper, the same one used for the ID columns in
            ' the reminder tables.
            NumericField(strTableName, "SupplierID") ' numeric integer 
            TextField(strTableName, "PartType", 50)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ") ' Report error
        End Try
    End Sub

    Public Sub SuppliersSl()
        Try
            strTableName = "SuppliersSl"
            ' main table
            CreateTable(strTableName)
            ' text field - no match so create new
            TextField(strTableName, "CompanyName", 100)
            TextField(strTableName, "Address", 100)
            TextField(strTableName, "City", 50)
            TextField(strTableName, "State", 50)
            TextField(strTableName, "PostalCode", 50)
            TextField(strTableName, "ContactFirstName", 50)
            TextField(strTableName, "ContactLastName", 50)
            TextField(strTableName, "ContactEmail", 50)
            TextField(strTableName, "Phone1", 50)
            MemoField(strTableName, "Comments")
            TextField(strTableName, "Website", 100)
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ") ' Report error
        End Try
    End Sub

    ''' <summary>
    ''' Same column list as RemindersMainIm plus an integer VehicleID, written to a separately named
    ''' table.
    ''' </summary>
    Public Sub RemindersMainSe()
        Try
            strTableName = "RemindersMainSe"
            ' main table - only create if new 
            CreateTable(strTableName)
            ' text field - no match so create new
            TextField(strTableName, "ReminderType", 50)
            ' Numeric integer field no match so create new
            NumericField(strTableName, "CustomerID")
            NumericField(strTableName, "VehicleID")
            ' memo field - no match so create new
            MemoField(strTableName, "Detail")
            BooleanField(strTableName, "Dismissed")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ") ' Report error
        End Try
    End Sub


    Public Sub ExpensesSe()
        Try
            strTableName = "ExpensesSe"
            ' main table - only create if new
            CreateTable(strTableName)
            ' date Paid
            DateField(strTableName, "DatePaid")
            ' text field - no match so create new
            TextField(strTableName, "Category", 50)
            TextField(strTableName, "ExpenseName", 150)
            ' This is the only call to the currency helper in these routines.
            CurrencyField(strTableName, "AmountPaid")
            MemoField(strTableName, "Notes")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ") ' Report error
        End Try
    End Sub

    Public Sub WarehouseIM()
        Try
            ' The table is named "WarehouseMain" rather than after the routine, so the method name
            ' in a logged error (WarehouseIM) differs from the table being changed.
            strTableName = "WarehouseMain"
            CreateTable(strTableName)
            ' text field - no match so create new
            TextField(strTableName, "WarehouseName", 150)
            NumericDecimalField(strTableName, "Qty")
        Catch ex As Exception
            LogError("modCheckTables: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ": " & ex.Message & " ") ' Report error
        End Try
    End Sub

End Module

''' <summary>
''' Runs a single statement that returns no rows against whichever engine strPublicDatabaseType
''' selects, opening and closing its own connection on each call.
''' </summary>
Module modDataAccess
    ' Execute the Sql Statement passed
    ' Log any error that occurs
    Public Sub RunSQL(SQL As String, ProcedureName As String)
        ' The = comparison must match "Sql Server CE" exactly; any other value sends the statement
        ' down the full SQL Server branch.
        If strPublicDatabaseType = "Sql Server CE" Then
            ' These objects are created up front so cnSql is never Nothing in the Catch: if the
            ' constructor inside the Try throws, cnSql still refers to this unopened connection
            ' and Close in the handler has an object to act on.
            Dim cnSql As New SqlCeConnection
            Dim cmdSql As New SqlCeCommand
            ' Add a new Column to the Database
            Try
                ' Replaces the placeholder with a connection built from the shared connection
                ' string; it must be open before the command tied to it can execute.
                cnSql = (New SqlCeConnection(strPublicConnectionString))
                cnSql.Open()
                cmdSql = (New SqlCeCommand(SQL, cnSql))
                ' ExecuteNonQuery suits DDL and data changes; any rows a query produced would be
                ' discarded.
                cmdSql.ExecuteNonQuery()
                cnSql.Close()

            Catch ex As Exception
                ' Closing here releases the connection when Open or the command failed; Close on a
                ' connection that never opened does not throw.
                cnSql.Close()
                ' The entry is prefixed with the caller-supplied name so the log shows which
                ' routine sent the statement; the exception is not rethrown.
                LogError(ProcedureName & ": " & ex.Message & " ")
            End Try
        Else
            ' Same open, execute, close sequence using the SQL Server client classes.
            Dim cnSql As New SqlConnection
            Dim cmdSql As New SqlCommand
            ' Add a new Column to the Database
            Try
                cnSql = (New SqlConnection(strPublicConnectionString))
                cnSql.Open()
                cmdSql = (New SqlCommand(SQL, cnSql))
                cmdSql.ExecuteNonQuery()
                cnSql.Close()

            Catch ex As Exception
                cnSql.Close()
                LogError(ProcedureName & ": " & ex.Message & " ")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same as RunSQL except for error handling: the CE branch closes the connection and drops the
    ''' exception without logging, while the SQL Server branch still logs.
    ''' </summary>
    Public Sub RunSQLNoError(SQL As String, ProcedureName As String)
        If strPublicDatabaseType = "Sql Server CE" Then
            Dim cnSql As New SqlCeConnection
            Dim cmdSql As New SqlCeCommand
            ' Add a new Column to the Database
            Try
                cnSql = (New SqlCeConnection(strPublicConnectionString))
                cnSql.Open()
                cmdSql = (New SqlCeCommand(SQL, cnSql))
                cmdSql.ExecuteNonQuery()
                cnSql.Close()

            Catch ex As Exception
                ' No LogError call here, so ProcedureName goes unused on this path and a failure
                ' leaves no trace.
                cnSql.Close()
            End Try
        Else
            Dim cnSql As New SqlConnection
            Dim cmdSql As New SqlCommand
            ' Add a new Column to the Database
            Try
                cnSql = (New SqlConnection(strPublicConnectionString))
                cnSql.Open()
                cmdSql = (New SqlCommand(SQL, cnSql))
                cmdSql.ExecuteNonQuery()
                cnSql.Close()

            Catch ex As Exception
                cnSql.Close()
                ' Unlike the CE branch above, this path logs the failure exactly as RunSQL does.
                LogError(ProcedureName & ": " & ex.Message & " ")
            End Try
        End If
    End Sub
End Module
