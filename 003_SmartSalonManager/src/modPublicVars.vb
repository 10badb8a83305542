''' <summary>
''' Holds application-wide state as Public module fields that any form reads and writes directly,
''' with no accessors or checks. They live for the whole process and start at their type defaults
''' (Nothing, 0, False) until some code assigns them. In the shown code, the webcam form reads
''' strPublicFrmToolsWebCamCalledFrom to decide which form receives the saved image path, and its
''' error handler writes strPublicProcedureName before logging.
''' </summary>
Module modPublicVars

    'webcam
    Public strPublicFrmToolsWebCamCalledFrom As String

    ''' <summary>
    ''' Like the webcam field above, these "CalledFrom" strings hold the name of the form that
    ''' opened another form, and the opened form compares them to decide where to send results.
    ''' Nothing here resets them, so a value stays until the next assignment.
    ''' </summary>
    Public strPublicFrmCustomerLabelsCalledFrom As String
    Public strPublicCaption As String
    Public strPublicLogo1 As String
    ''' <summary>
    ''' Integer fields such as these start at 0 until assigned.
    ''' </summary>
    Public intPublicResizeWidth As Integer
    Public intPublicResizeHeight As Integer
    Public intPublicCurrentScreenResWidth As Integer
    Public intPublicCurrentScreenResHeight As Integer

    'Public connection string variables
    Public strPublicConnectionString As String
    Public strPublicStartupDir As String

    'Public App Path
    Public strPathToApp As String

    'Public Settings Connection
    Public strSettingsConnectionString As String

    Public strPublicSoftwareType As String

    Public strPublicVehicleQuickAddCalledFrom As String
    Public strPublicCompanyName As String

    Public strOnlineConnectionString As String
    Public strConnectionString As String
    Public strReportsConnectionString As String

    Public strPublicOrderType As String
    Public strPublicPictureAddEditCalledFrom As String

    Public strServerPath As String
    Public strPublicRptConnectionString As String
    Public strPublicfrmCustomersModCalledFrom As String
    Public strPublicfrmSuppliersMainCalledFrom As String

    Public booTraining As Boolean

    Public booPublicSecondTaxApplyOnFirst As Boolean

    'printable public varibales
    Public strPublicReportsConnectionString As String
    Public strPublicReportName As String
    Public strPublicFrmRptPartialPayReceiptCalledFrom As String

    Public strPublicPathToApp As String
    Public strPublicFooterType As String
    ''' <summary>
    ''' Both tax rates are Doubles that start at 0 until assigned.
    ''' </summary>
    Public dblPublicTax1Rate As Double
    Public dblPublicTax2Rate As Double

    'public security variables
    Public booPublicSecurityAllowView As Boolean
    Public booPublicSecurityAllowModify As Boolean
    Public booPublicValidateLogin As Boolean
    Public booPublicSetupRecurringAppointment As Boolean

    Public booPublicTrial As Boolean
    Public booPublicFirstRun As Boolean
    Public strPublicLoginID As String
    Public strPublicLoadedForm As String
    Public strPublicAppType As String
    Public strPublicFirstRunForm As String
    ''' <summary>
    ''' Shared scratch field that an error handler fills with its own method name just before
    ''' calling LogError. It keeps the name written by the most recent handler.
    ''' </summary>
    Public strPublicProcedureName As String
    Public strPublicErrorSendEmailMessage As String
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Public intPublicRoundingDecimalPlaces As Integer
    Public strPublicItemType As String
    Public strPublicAppID As String
    Public strPublicRegistryKey As String
    Public strPublicBusinessName As String
    Public strPublicItemsListReportType As String
    Public strPublicAppName As String
    Public strPublicSendEmailCalledFrom As String
    Public strPublicFrmPrintScheduleCalledFrom As String

    Public intPublicUniqueIDCounter As Integer

    Public intPublicScreenResolutionWidth As Integer
    Public intPublicScreenResolutionHeight As Integer
    Public strPublicLogFileLocation As String

    Public strPublicAppInitials As String

    Public strPublicWorkdayStartTime As String
    Public strPublicWorkdayEndTime As String

    Public strPublicLicenseComplianceMessage As String
    Public strPublicFrmToolsSendEmailCalledFrom As String
    Public strPublicFrmReportPrintBarCodeLabelsCalledFrom As String

    Public booPublicEnableLoyaltyPoints As Boolean

    Public booPublicEnableDayCloseSMS As Boolean
    Public booPublicEnableSMAppointmentReminder As Boolean
    Public booPublicAllowTanPkgUpgrades As Boolean
    Public strPublicSMSDayCloseReportTime As String
    Public strPublicSMSAppointmentReminderTime As String
    Public strPublicFrmSalesTicketsCheckOutCalledFrom As String
    Public strPublicFrmCustomersNotesCalledFrom As String
    Public strPublicNoteType As String


    ''' <summary>
    ''' Date fields start at the minimum Date value until assigned.
    ''' </summary>
    Public dtPublicApptStartDate As Date
    Public dtPublicApptEndDate As Date

    'Payroll Variables
    Public strPublicRoundingType As String
    Public strPublicOvertimeType As String
    Public intPublicDailyWeeklyOvertimeHours As Integer
    Public booPublicUseSSN As Boolean

    Public booPublicRequireEmployeeLogin As Boolean
    Public booPublicAllowViewPrintHours As Boolean
    Public booPublicEnableReminders As Boolean

    ''' <summary>
    ''' Integer rounding settings that start at 0 until assigned.
    ''' </summary>
    Public intPublicTimeRoundHours As Integer
    Public intPublicTimeRoundMinutes As Integer

    'public variables
    Public strFrmSalesTicketsCheckOutCalledFrom As String

    Public strPublicCategoryReferenceItemType As String
    Public booPublicCreatedOnlineCust As Boolean

    'credit card processing
    Public strPublicChargeType As String
    ''' <summary>
    ''' Card reader output is kept as plain strings in shared fields and keeps its value until the
    ''' next assignment.
    ''' </summary>
    Public strPublicXChargePath As String
    Public strPublicMagTekEncTrack1 As String
    Public strPublicMagTekEncTrack2 As String
    Public strPublicMagTekEncTrack3 As String
    Public strPublicMagTekKSN As String
    Public strPublicMagTekEncMP As String
    Public strPublicMagTekEncMPSts As String
    Public strPublicMagTekMPSts As String
    Public strPublicMagTekMagSigStatus As String
    Public strPublicMagTekDebitKSN As String
    Public strPublicMagTekTrack1 As String
    Public strPublicMagTekTrack2 As String
    Public strPublicMagTekTrack3 As String
    Public intPublicOrderID As Integer
    ''' <summary>
    ''' The charge amount is a Double that starts at 0 until assigned.
    ''' </summary>
    Public dblPublicChargeAmount As Double
    Public strPublicCreditCardTransactionType As String

End Module
