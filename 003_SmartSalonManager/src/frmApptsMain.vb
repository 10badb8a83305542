' Declares a Windows Forms form holding a scheduling grid, a month calendar, several buttons, a
' radio button, a menu strip with its items and a text box, plus many state fields of strings,
' numbers, dates and flags. Construction runs the field initializer that creates the
' TranslateDates instance, then InitializeComponent; control fields stay Nothing until
' InitializeComponent has run. Public fields are shared state that other code can read and set
' between calls, while Private ones are reachable only from within this class. Dispose frees the
' components container when disposing and always passes control on to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmApptsMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls through Handles clauses. Assigning a
    ''' new instance to one of these fields moves those handlers onto the new object, and setting it
    ''' to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Schedule1 As Gravitybox.Controls.Schedule
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents btnDayView As System.Windows.Forms.Button
    Friend WithEvents btnWeekView As System.Windows.Forms.Button
    Friend WithEvents btnMonthView As System.Windows.Forms.Button
    Friend WithEvents btnCustomerInService As System.Windows.Forms.Button
    Friend WithEvents btnWaitingList As System.Windows.Forms.Button
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToVirtualCalendarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendReminderEmailToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCheckOut As System.Windows.Forms.Button
    Friend WithEvents btnFormulas As System.Windows.Forms.Button
    Friend WithEvents rad5MinuteInterval As System.Windows.Forms.RadioButton
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAppointmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteAppointmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtOnlineAppt As System.Windows.Forms.TextBox
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' VB runs field initializers after the base constructor and before the body of New. This
    ''' instance therefore exists before InitializeComponent runs.
    ''' </summary>
    Private TranslateDates As New TranslateDates
    ''' <summary>
    ''' Each of these Public fields starts at its type default until some caller assigns it: Nothing
    ''' for strings, 0 for integers and doubles, and False for Booleans.
    ''' </summary>
    Public strDateClicked As String
    Public strClientName As String
    Public strRoomClicked As String
    Public strStartTimeClicked As String
    Public intLengthClicked As Integer
    Public booLoadAddForm As Boolean
    Public booFromSchedTimeEdit As Boolean
    Public booFromLoadSchedule As Boolean
    Public booWriteSingleAppt As Boolean
    Private booCalendarClicked As Boolean
    Public strService1NameAdd As String
    Public strService2NameAdd As String
    Public strService3NameAdd As String
    Public strService4NameAdd As String
    Public strService5NameAdd As String
    Public intService1IDAdd As Integer
    Public intService2IDAdd As Integer
    Public intService3IDAdd As Integer
    Public intService4IDAdd As Integer
    Public intService5IDAdd As Integer
    Public strRefID As String
    Public strButtonClicked As String
    Public intItemIndex As Integer
    ''' <summary>
    ''' Private numeric fields like this one start at 0, so a read before any assignment sees 0 and
    ''' not an error.
    ''' </summary>
    Private dblTotalBill As Double
    Private dtMoveStartDate As Date
    Private strMoveStartTime As String
    Private strmoveCustomerID As String
    Private strMoveCustomerName As String
    Private strMoveEmployeeName As String
    Private strMovePhone As String
    Private strMoveService1 As String
    Private strMoveService2 As String
    Private strMoveService3 As String
    Private strMoveService4 As String
    Private strMoveService5 As String
    Private strMoveServiceDescDisplay As String
    Private strMoveCellColor As String
    Private intMoveDuration As Integer
    Private intMoveCellColor As Integer
    Private strMoveCustomerArrived As String
    Private strMoveSchedType As String
    Private strMoveDeleted As String
    Private strMoveSentReminderEmail As String
    Private strMoveServiceCategory As String
    Public intCustomerIDClicked As Integer
    Public intLength As Integer
    Public intCellColor As Integer
    Private strDayName As String
    Private strRoomMoveTo As String
    Public booEditAppt As Boolean
    Public booSetTimeOff As Boolean
    Public booClientArrived As Boolean
    Public booDeleteTimeOff As Boolean
    Public booSetupRecurringAppointment As Boolean
    Public booUseEmployeeSchedule As Boolean
    Public strContactPhone As String
    Public strCategory As String
    Public strCustomerNameAdd As String
    Public strEmployeeName As String
    Public intApptIndex As Integer
    Public intRoomIndex As Integer
    Public intSalesTicketsMainID As Integer
    Private strViewType As String
    Private strMoveToTime As String
    Private strSQL As String
    Private strMoveSubject As String
    Private strMoveDetails As String
    Public intCustomerID As Integer
    Public intEmployeeID As Integer
    Public intCustomerIDAdd As Integer
    Public intServiceCategory1ID As Integer
    Public intServiceCategory2ID As Integer
    Public intServiceCategory3ID As Integer
    Public intServiceCategory4ID As Integer
    Public intServiceCategory5ID As Integer
    Private booSuccessfullDoubleClick As Boolean
    Public strRoom As String
    Private intResizeApptLength As Integer
    Private intAlarmReminderMinutes As Integer
    Private booGradientBackground As Boolean
    Private booRoundedCorners As Boolean
    Private booAutoSizeColumns As Boolean
    ''' <summary>
    ''' Date fields default to Date.MinValue (midnight, 1 January of year 1), not Nothing. A check
    ''' for an unset date must compare against that value.
    ''' </summary>
    Public dtStartDate As Date
    Public dtStartTime As Date
    Private dblSinglePrice As Double
    Private dblCost As Double
    Private booTax1 As Boolean
    Private booTax2 As Boolean
    Private dblTax1 As Double
    Private dblTax2 As Double
    Private dblServiceDiscount As Double
    Private strItemType As String
    Private intColoredAreaCollection As Integer
    Public intDurationAdd As Integer
    Public intTimeOffColor As Integer
    Public intRecurringID As Integer
    Private dtSchedStartTime As Date
    Private dtSchedEndTime As Date
    Private intSchedDayLength As Integer
    Private booEmployeesWorkingToday As Boolean
    Private booColorDayOff As Boolean
    Private booColorTimeOff As Boolean
    ''' <summary>
    ''' Starts as Nothing, so members can be used only after an appointment object has been assigned
    ''' here.
    ''' </summary>
    Private appointment As Gravitybox.Objects.Appointment
    Public strReminderEmailSubject As String
    Public strReminderEmailBody As String
    Public strReminderEmailAddress As String
    Public strReminderEmailCustomerName As String
    Public strReminerEmailEmployee As String
    Public intApptIDClicked As Integer
    Private booSalesTicketCreated As Boolean

    ''' <summary>
    ''' InitializeComponent must come first so the control fields are created before anything
    ''' touches them. Code added after it can use the controls, but code placed before it would find
    ''' them Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form still disposes even if freeing the components
        ' container throws.
        Try
            ' disposing is False when the call comes from finalization, and then other managed
            ' objects are left alone. components stays Nothing if no component was ever added to
            ' it, which the check guards against.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs on every path, so the base form always releases its own window handle and child
            ' controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
