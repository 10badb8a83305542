''' <summary>
''' Loads, edits and saves the business's general settings, which live in three stores: the
''' SettingsMain table, a second settings table whose name is "Settings" plus strPublicAppInitials,
''' and per-user My.Settings values for screen size, cash drawer and receipt printing. On load the
''' combo lists are filled first, then ReadData copies stored values into the controls, and when
''' strPublicSoftwareType is "Lite" the loyalty option is forced off. Save and Close runs
''' Validations, then WriteData, which builds UPDATE statements from the controls and hands each to
''' RunSQL. Closing clears the controls and calls frmMain.LoadPublicVars, and most other buttons
''' open dedicated settings dialogs modally.
''' </summary>
Public Class frmSettingsMain
    ''' <summary>
    ''' Scratch buffer reused by every method that builds a statement; each one overwrites it before
    ''' use, so its value between calls carries no meaning.
    ''' </summary>
    Dim strSQL As String
    Dim strLaborRateName1 As String
    Dim strLaborRateName2 As String
    Dim strLaborRateName3 As String
    ''' <summary>
    ''' Public, so code outside this class can set it; WriteData stores whatever it holds at save
    ''' time.
    ''' </summary>
    Public strMainImageName As String
    Dim booPassValidations As Boolean
    Dim booRestart As Boolean
    Public strFooterType As String
    ''' <summary>
    ''' ARGB value of the colour shown in PictureBox1: loaded by ReadData, changed by
    ''' btnTimeOffColor_Click and written by WriteData.
    ''' </summary>
    Dim intTimeOffColor As Integer
    ''' <summary>
    ''' Colour as loaded; WriteData compares it with intTimeOffColor to decide whether existing Time
    ''' Off appointments need recolouring.
    ''' </summary>
    Dim intOriginalTimeOffColor As Integer

    ''' <summary>
    ''' Shared by both read blocks in ReadData so each Catch can close whatever connection and
    ''' reader were opened.
    ''' </summary>
    Dim cn As SqlServerCe.SqlCeConnection
    Dim cmd As SqlServerCe.SqlCeCommand
    Dim dr As SqlServerCe.SqlCeDataReader
    Dim cb As SqlServerCe.SqlCeCommandBuilder


    ''' <summary>
    ''' Runs on every close, saved or not. Clearing matters because ReadData mostly only sets
    ''' checkboxes to True, so a reused form instance would otherwise keep ticks from its previous
    ''' showing.
    ''' </summary>
    Private Sub frmSettingsMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ClearFields()
        ' Called after clearing, whether or not WriteData ran.
        frmMain.LoadPublicVars()

    End Sub
    Private Sub frmSettingsMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lets Esc close the form through btnClose, without saving.
        Me.CancelButton = btnClose

        ' Combos are filled before ReadData sets their Text from stored values.
        PopulateCombos()
        ReadData()

        ' Runs after ReadData so a loyalty setting loaded as on is overridden: the box is unticked
        ' and disabled, and a later save writes 0.
        If strPublicSoftwareType = "Lite" Then LiteDisables()

    End Sub

    ''' <summary>
    ''' Reads each settings table into the controls, then the My.Settings values. The two tables are
    ''' read in separate Try blocks, so a failure in one is logged and the other still loads; the
    ''' My.Settings part runs after both regardless.
    ''' </summary>
    Private Sub ReadData()
        Try

            strSQL = "SELECT * from SettingsMain"

            cn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)
            cn.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            ' Only the first row is used; an empty table leaves every control as it was.
            If dr.Read Then
                ' Concatenating with "" turns a DBNull into an empty string instead of raising an
                ' error; the same pattern feeds Val, which gives 0 for empty text.
                txtBusinessName.Text = "" & dr("BusinessName")
                txtStreet.Text = "" & dr("Street")
                txtCity.Text = "" & dr("City")
                txtState.Text = "" & dr("State")
                txtPostalCode.Text = "" & dr("PostalCode")
                txtPhone.Text = "" & dr("Phone")
                txtFax.Text = "" & dr("Fax")
                ' A null or 0 here becomes 0, which the ValueChanged handler immediately raises to
                ' 2.
                numRoundingDecimalPlaces.Value = Val("" & dr("RoundingDecimalPlaces"))
                cmbWorkdayStartTime.Text = "" & dr("WorkdayStartTime")
                strMainImageName = "" & dr("MainImageName")

                ' A null leaves both the checkbox and the settings button in their designer state;
                ' otherwise the button's Enabled follows the flag.
                If Not IsDBNull(dr("ProcessCreditCards")) Then
                    If dr("ProcessCreditCards") = True Then
                        chkProcessCreditCards.Checked = True
                        btnPaymentProcessSettings.Enabled = True
                    Else
                        chkProcessCreditCards.Checked = False
                        btnPaymentProcessSettings.Enabled = False
                    End If
                End If

                ' Null defaults to 8 hours; otherwise a stored 9, for example, shows as "9".
                If IsDBNull(dr("WorkdayLength")) Then
                    cmbWorkdayLength.Text = "8"
                Else
                    cmbWorkdayLength.Text = Val("" & dr("WorkdayLength"))
                End If

                If Not IsDBNull(dr("PrePopulateCustomerLists")) Then
                    ' Compared with 1 rather than True, and only ever ticks the box, relying on it
                    ' starting unticked.
                    If dr("PrePopulateCustomerLists") = 1 Then chkPrePopulateCustomerLists.Checked = True
                End If
                txtAutoBackupLocation.Text = "" & dr("AutoBackupLocation")


            End If

            dr.Close()
            cn.Close()

        Catch ex As Exception

            ' GetCurrentMethod yields ReadData here, which is stored in the shared procedure name
            ' and logged together with the form name and the message.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            ' Either object may still be Nothing if the failure came before it was created.
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try

        ' Any failure in this block, such as a null in a column read without the "" guard, is
        ' logged and leaves the controls not yet reached as they were.
        Try

            strSQL = "SELECT * from Settings" & strPublicAppInitials
            cn = New SqlServerCe.SqlCeConnection(strPublicConnectionString)

            cn.Open()
            cmd = New SqlServerCe.SqlCeCommand(strSQL, cn)
            dr = cmd.ExecuteReader

            If dr.Read Then
                cmbFirstDayOfWeek.Text = dr("FirstDayOfWeek")
                txtCurrentPayReceiptNumber.Text = "" & dr("CurrentPayReceiptNumber")
                txtCurrentReturnNumber.Text = "" & dr("CurrentReturnNumber")
                ' Assigned directly, so both True and False are copied; the flags below only ever
                ' turn boxes on.
                chkUpdateInventory.Checked = dr("UpdateInventory")
                If dr("AutoCreateSalesTickets") = True Then chkAutoCreateSalesTickets.Checked = True
                If dr("GradientBackground") = True Then chkGradientBackground.Checked = True
                If dr("AutoSizeColumns") = True Then chkAutoSizeColumns.Checked = True
                txtCurrentSalesTicketNumber.Text = Val("" & dr("CurrentSalesTicketNumber"))
                If dr("PrintSalesTickets") = True Then chkPrintSalesTickets.Checked = True
                If dr("UseEmployeeSchedule") = True Then chkUseEmployeeSchedule.Checked = True
                If dr("RoundedCorners") = True Then chkRoundedCorners.Checked = True

                If Not IsDBNull(dr("EnableLoyaltyPoints")) Then
                    If dr("EnableLoyaltyPoints") = True Then chkEnableLoyaltyPoints.Checked = True
                End If
                If Not IsDBNull(dr("EnableReminders")) Then
                    If dr("EnableReminders") = True Then chkEnableReminders.Checked = True
                End If

                ' An empty or null value gives 0, which FromArgb turns into fully transparent
                ' black.
                intTimeOffColor = Val("" & dr("TimeOffColor"))
                ' Snapshot taken at load for the comparison at the end of WriteData.
                intOriginalTimeOffColor = intTimeOffColor

                PictureBox1.BackColor = Color.FromArgb(intTimeOffColor)

                If Not IsDBNull(dr("ColorDayOff")) Then
                    If dr("ColorDayOff") = True Then chkColorDayOff2.Checked = True
                End If

                If Not IsDBNull(dr("ColorTimeOff")) Then
                    If dr("ColorTimeOff") = True Then chkColorTimeOff.Checked = True
                End If

            End If
            dr.Close()
            cn.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            If dr IsNot Nothing Then dr.Close()
            If cn IsNot Nothing Then cn.Close()
        End Try
        ' These come from per-user My.Settings, not the database, so they can differ between
        ' Windows users on the same machine.
        cmbScreenResolution.Text = My.Settings.ScreenResolution
        If My.Settings.USBCashDrawer = True Then chkUSBCashDrawer.Checked = True

        If My.Settings.PrintReceipts = True Then chkPrintReceipts.Checked = True
        cmbReceiptPrinter.Text = My.Settings.ReceiptPrinterName
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub
    ''' <summary>
    ''' Writes the controls back in three UPDATEs with no WHERE clause, so every row of each
    ''' settings table receives the values. It then saves My.Settings and, if the time-off colour
    ''' changed, recolours Time Off appointments. Each statement goes to RunSQL with a label made of
    ''' the form and method name.
    ''' </summary>
    Private Sub WriteData()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name

        Dim intProcessCreditCards As Integer = 0
        Dim intPrePopulateCustomerLists As Integer = 0
        Dim intDatePrintDMY As Integer
        Dim strWorkdayStart As String = "8:00 AM"
        Dim strWorkdayEnd As String = "6:00 PM"
        Dim dtWorkdayStart As Date

        If chkPrePopulateCustomerLists.Checked = True Then intPrePopulateCustomerLists = 1
        If chkProcessCreditCards.Checked = True Then intProcessCreditCards = 1

        ' 1 when the day-month-year date option is chosen, else 0.
        intDatePrintDMY = 0
        If radDatePrintDMY.Checked = True Then intDatePrintDMY = 1

        ' The end time is recomputed only when a start time is given; otherwise it stays "6:00
        ' PM". For example, start "8:00 AM" and length "10" gives 8:00 plus 10 hours, a time
        ' string for 6:00 PM. The start text must parse as a time or CDate raises an error.
        If cmbWorkdayStartTime.Text.Trim <> "" Then
            strWorkdayStart = cmbWorkdayStartTime.Text
            dtWorkdayStart = CDate(cmbWorkdayStartTime.Text)
            ' Implicit Date-to-String conversion; a span past midnight, such as 8:00 PM plus 8,
            ' rolls into the next day, so the string then also carries a date.
            strWorkdayEnd = dtWorkdayStart.AddHours(Val(cmbWorkdayLength.Text))
        End If

        strSQL = "Update SettingsMain SET "
        ' Single quotes are doubled so text stays inside the SQL literal: O'Neil becomes
        ' 'O''Neil'.
        strSQL = strSQL & "BusinessName='" & Replace(txtBusinessName.Text, "'", "''") & "', "
        strSQL = strSQL & "Street='" & Replace(txtStreet.Text, "'", "''") & "', "
        strSQL = strSQL & "City='" & Replace(txtCity.Text, "'", "''") & "', "
        strSQL = strSQL & "State='" & Replace(txtState.Text, "'", "''") & "', "
        strSQL = strSQL & "PostalCode='" & Replace(txtPostalCode.Text, "'", "''") & "', "
        strSQL = strSQL & "Phone='" & Replace(txtPhone.Text, "'", "''") & "', "
        strSQL = strSQL & "Fax='" & Replace(txtFax.Text, "'", "''") & "', "
        strSQL = strSQL & "DatePrintDMY=" & intDatePrintDMY & ","
        ' Numeric fields are appended unquoted; Val turns empty or non-numeric text into 0.
        strSQL = strSQL & "RoundingDecimalPlaces=" & numRoundingDecimalPlaces.Value & ", "
        strSQL = strSQL & "WorkdayStartTime='" & cmbWorkdayStartTime.Text & "', "
        strSQL = strSQL & "WorkdayEndTime='" & strWorkdayEnd & "', "
        strSQL = strSQL & "MainImageName='" & Replace(strMainImageName, "'", "''") & "',"
        strSQL = strSQL & "WorkdayLength=" & Val(cmbWorkdayLength.Text) & ","
        strSQL = strSQL & "ProcessCreditCards=" & intProcessCreditCards & ","
        strSQL = strSQL & "PrePopulateCustomerLists=" & intPrePopulateCustomerLists & ","
        strSQL = strSQL & "AutoBackupLocation='" & Replace(txtAutoBackupLocation.Text, "'", "''") & "'"

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

        intDatePrintDMY = 0
        If radDatePrintDMY.Checked = True Then intDatePrintDMY = 1

        ' Each tickbox below maps to 1 or 0, so unticked boxes are written as 0 here even though
        ' ReadData never unticks them.
        strSQL = "Update Settings" & strPublicAppInitials & " SET "
        strSQL = strSQL & "CurrentPayReceiptNumber=" & Val(txtCurrentPayReceiptNumber.Text) & ", "
        strSQL = strSQL & "CurrentReturnNumber=" & Val(txtCurrentReturnNumber.Text) & ", "

        If chkAutoCreateSalesTickets.Checked = True Then
            strSQL = strSQL & "AutoCreateSalesTickets=1,"
        Else
            strSQL = strSQL & "AutoCreateSalesTickets=0,"
        End If
        strSQL = strSQL & "CurrentSalesTicketNumber='" & Replace(txtCurrentSalesTicketNumber.Text, "'", "''") & "', "
        If chkUpdateInventory.Checked = True Then
            strSQL = strSQL & "UpdateInventory=1,"
        Else
            strSQL = strSQL & "UpdateInventory=0,"
        End If

        If chkPrintSalesTickets.Checked = True Then
            strSQL = strSQL & "PrintSalesTickets=1,"
        Else
            strSQL = strSQL & "PrintSalesTickets=0,"
        End If

        If chkRoundedCorners.Checked = True Then
            strSQL = strSQL & "RoundedCorners=1,"
        Else
            strSQL = strSQL & "RoundedCorners=0,"
        End If

        If chkGradientBackground.Checked = True Then
            strSQL = strSQL & "GradientBackground=1,"
        Else
            strSQL = strSQL & "GradientBackground=0,"
        End If

        If chkAutoSizeColumns.Checked = True Then
            strSQL = strSQL & "AutoSizeColumns=1,"
        Else
            strSQL = strSQL & "AutoSizeColumns=0,"
        End If

        If chkUseEmployeeSchedule.Checked = True Then
            strSQL = strSQL & "UseEmployeeSchedule=1,"
        Else
            strSQL = strSQL & "UseEmployeeSchedule=0,"
        End If

        If chkEnableLoyaltyPoints.Checked = True Then
            strSQL = strSQL & "EnableLoyaltyPoints=1,"
        Else
            strSQL = strSQL & "EnableLoyaltyPoints=0,"
        End If

        If chkEnableReminders.Checked = True Then
            strSQL = strSQL & "EnableReminders=1,"
        Else
            strSQL = strSQL & "EnableReminders=0,"
        End If

        If chkColorDayOff2.Checked = True Then
            strSQL = strSQL & "ColorDayOff=1,"
        Else
            strSQL = strSQL & "ColorDayOff=0,"
        End If

        If chkColorTimeOff.Checked = True Then
            strSQL = strSQL & "ColorTimeOff=1,"
        Else
            strSQL = strSQL & "ColorTimeOff=0,"
        End If

        ' Last column has no trailing comma, which closes the SET list.
        strSQL = strSQL & "TimeOffColor=" & intTimeOffColor & ""
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

        ' Separate statement that runs after the one above, so the ColorDayOff value left stored
        ' is this one, taken from chkColorDayOff with the sense inverted: ticked writes 0,
        ' unticked writes 1.
        strSQL = "Update Settings" & strPublicAppInitials & " SET "


        If chkColorDayOff.Checked = True Then
            strSQL = strSQL & "ColorDayOff=0"
        Else
            strSQL = strSQL & "ColorDayOff=1"
        End If

        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)

        '--- Screen Resolution
        My.Settings.ScreenResolution = cmbScreenResolution.Text
        My.Settings.USBCashDrawer = chkUSBCashDrawer.Checked
        My.Settings.PrintReceipts = chkPrintReceipts.Checked
        My.Settings.ReceiptPrinterName = cmbReceiptPrinter.Text
        ' Persists the user-scoped values just assigned; without Save they would last only for
        ' this run.
        My.Settings.Save()

        ' Runs only when the colour differs from the load-time snapshot: every appointment row
        ' whose CustomerName is exactly 'Time Off' gets the new CellColor, so existing entries
        ' match the setting.
        If intOriginalTimeOffColor <> intTimeOffColor Then       '--- update appointment colors
            strSQL = "Update " & strPublicAppInitials & "AppointmentsMain SET CellColor=" & intTimeOffColor & " where CustomerName='Time Off'"
            RunSQL(strSQL, Me.Name.ToString & ":WriteData")
        End If
    End Sub

    ''' <summary>
    ''' Resets the listed controls to empty or unticked, giving the next ReadData a blank starting
    ''' point.
    ''' </summary>
    Private Sub ClearFields()
        txtBusinessName.Text = ""
        txtStreet.Text = ""
        txtCity.Text = ""
        txtState.Text = ""
        txtPostalCode.Text = ""
        txtPhone.Text = ""
        txtCurrentPayReceiptNumber.Text = ""
        txtCurrentReturnNumber.Text = ""
        chkAutoCreateSalesTickets.Checked = False
        chkRoundedCorners.Checked = False
        chkGradientBackground.Checked = False
        chkPrintSalesTickets.Checked = False
        chkUseEmployeeSchedule.Checked = False
        chkUSBCashDrawer.Checked = False
        chkPrintReceipts.Checked = False
        cmbScreenResolution.Text = ""
        chkEnableLoyaltyPoints.Checked = False
        chkPrePopulateCustomerLists.Checked = False
        chkEnableReminders.Checked = False
        chkAutoSizeColumns.Checked = False
        chkColorTimeOff.Checked = False
        chkColorDayOff2.Checked = False
        txtAutoBackupLocation.Text = ""

    End Sub

    ''' <summary>
    ''' Validations sets booPassValidations, and only a pass lets WriteData run. With booRestart set
    ''' the form stays open behind a restart notice; otherwise it closes, which triggers the
    ''' FormClosing handler.
    ''' </summary>
    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click

        Validations()
        If Not booPassValidations Then
            Exit Sub
        End If

        WriteData()
        If booRestart Then
            MsgBox("Changed Options require you to restart the application to apply new settings." & vbCrLf & _
                "Please shut down, then restart this Application.", MsgBoxStyle.Exclamation)
        Else
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Always passes, but first normalises the workday length: anything below 1, including blank or
    ''' non-numeric text that Val reads as 0, becomes "8" before WriteData reads it.
    ''' </summary>
    Private Sub Validations()
        booPassValidations = True

        If Val(cmbWorkdayLength.Text) < 1 Then
            cmbWorkdayLength.Text = "8"
        End If

    End Sub

    ''' <summary>
    ''' Renames a labor rate across customers. With old "Standard" and new "Senior's", every
    ''' CustomersMain row whose LaborRate is 'Standard' becomes 'Senior''s'; if no row has the old
    ''' name, nothing changes.
    ''' </summary>
    Private Sub ChangeCustomerLaborRates(ByVal OldLaborRateName As String, ByVal NewLaborRateName As String)
        strSQL = "Update CustomersMain SET LaborRate='" & Replace(NewLaborRateName, "'", "''") & "' where LaborRate='" & Replace(OldLaborRateName, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    ''' <summary>
    ''' Same renaming for the PartMarkup column, with the same quote doubling on both names.
    ''' </summary>
    Private Sub ChangeCustomerMarkups(ByVal OldPartMarkupName As String, ByVal NewPartMarkupName As String)
        strSQL = "Update CustomersMain SET PartMarkup='" & Replace(NewPartMarkupName, "'", "''") & "' where PartMarkup='" & Replace(OldPartMarkupName, "'", "''") & "'"
        RunSQL(strSQL, Me.Name.ToString & ":" & System.Reflection.MethodInfo.GetCurrentMethod.Name)
    End Sub

    Private Sub btnSetupTaxation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetupTaxation.Click
        ' Like the other dialog buttons on this form, it opens its own settings window modally, so
        ' this form waits until that window closes.
        frmSettingsTaxation.ShowDialog()
    End Sub

    Private Sub btnFooterEstimate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strFooterType = "Estimate"
        frmSettingsFooters.ShowDialog()
    End Sub

    Private Sub btnFooterRepairOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strFooterType = "Repair Order"
        frmSettingsFooters.ShowDialog()
    End Sub

    Private Sub btnFooterRepairOrder2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strFooterType = "Repair Order 2"
        frmSettingsFooters.ShowDialog()
    End Sub

    Private Sub btnFooterPayReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strFooterType = "Pay Receipt"
        frmSettingsFooters.ShowDialog()
    End Sub

    Private Sub btnFooterReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strFooterType = "Return"
        frmSettingsFooters.ShowDialog()
    End Sub

    Private Sub btnLogos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If strPublicSoftwareType = "Lite" Then
            LiteVersionMessage()
        Else
            strPublicPictureAddEditCalledFrom = "frmSettingsMain"
            frmToolsPictureAddEdit.ShowDialog()
        End If
    End Sub

    Private Sub btnGetPathToData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Clamps the value into 2 to 5. Setting Value inside the handler raises ValueChanged again,
    ''' but the second pass finds the value in range and changes nothing.
    ''' </summary>
    Private Sub numRoundingDecimalPlaces_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRoundingDecimalPlaces.ValueChanged
        If numRoundingDecimalPlaces.Value < 2 Then numRoundingDecimalPlaces.Value = 2
        If numRoundingDecimalPlaces.Value > 5 Then numRoundingDecimalPlaces.Value = 5

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnOnlineOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnTextMessageSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextMessageSettings.Click

        frmSettingsTextMessage.ShowDialog()

    End Sub

    Private Sub btnOnlineSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOnlineSettings.Click
        frmSettingsOnline.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fills the fixed lists: weekdays, start times every 30 minutes from 12:00 AM to 11:30 PM,
    ''' lengths of 1 to 24 hours, two screen sizes, and the printers installed on this machine. Each
    ''' list is cleared first so repeated loads don't duplicate items.
    ''' </summary>
    Private Sub PopulateCombos()
        cmbFirstDayOfWeek.Items.Clear()
        cmbFirstDayOfWeek.Items.Add("Sunday")
        cmbFirstDayOfWeek.Items.Add("Monday")
        cmbFirstDayOfWeek.Items.Add("Tuesday")
        cmbFirstDayOfWeek.Items.Add("Wednesday")
        cmbFirstDayOfWeek.Items.Add("Thursday")
        cmbFirstDayOfWeek.Items.Add("Friday")
        cmbFirstDayOfWeek.Items.Add("Saturday")

        cmbWorkdayStartTime.Items.Clear()
        cmbWorkdayStartTime.Items.Add("12:00 AM")
        cmbWorkdayStartTime.Items.Add("12:30 AM")
        cmbWorkdayStartTime.Items.Add("1:00 AM")
        cmbWorkdayStartTime.Items.Add("1:30 AM")
        cmbWorkdayStartTime.Items.Add("2:00 AM")
        cmbWorkdayStartTime.Items.Add("2:30 AM")
        cmbWorkdayStartTime.Items.Add("3:00 AM")
        cmbWorkdayStartTime.Items.Add("3:30 AM")
        cmbWorkdayStartTime.Items.Add("4:00 AM")
        cmbWorkdayStartTime.Items.Add("4:30 AM")
        cmbWorkdayStartTime.Items.Add("5:00 AM")
        cmbWorkdayStartTime.Items.Add("5:30 AM")
        cmbWorkdayStartTime.Items.Add("6:00 AM")
        cmbWorkdayStartTime.Items.Add("6:30 AM")
        cmbWorkdayStartTime.Items.Add("7:00 AM")
        cmbWorkdayStartTime.Items.Add("7:30 AM")
        cmbWorkdayStartTime.Items.Add("8:00 AM")
        cmbWorkdayStartTime.Items.Add("8:30 AM")
        cmbWorkdayStartTime.Items.Add("9:00 AM")
        cmbWorkdayStartTime.Items.Add("9:30 AM")
        cmbWorkdayStartTime.Items.Add("10:00 AM")
        cmbWorkdayStartTime.Items.Add("10:30 AM")
        cmbWorkdayStartTime.Items.Add("11:00 AM")
        cmbWorkdayStartTime.Items.Add("11:30 AM")
        cmbWorkdayStartTime.Items.Add("12:00 PM")
        cmbWorkdayStartTime.Items.Add("12:30 PM")
        cmbWorkdayStartTime.Items.Add("1:00 PM")
        cmbWorkdayStartTime.Items.Add("1:30 PM")
        cmbWorkdayStartTime.Items.Add("2:00 PM")
        cmbWorkdayStartTime.Items.Add("2:30 PM")
        cmbWorkdayStartTime.Items.Add("3:00 PM")
        cmbWorkdayStartTime.Items.Add("3:30 PM")
        cmbWorkdayStartTime.Items.Add("4:00 PM")
        cmbWorkdayStartTime.Items.Add("4:30 PM")
        cmbWorkdayStartTime.Items.Add("5:00 PM")
        cmbWorkdayStartTime.Items.Add("5:30 PM")
        cmbWorkdayStartTime.Items.Add("6:00 PM")
        cmbWorkdayStartTime.Items.Add("6:30 PM")
        cmbWorkdayStartTime.Items.Add("7:00 PM")
        cmbWorkdayStartTime.Items.Add("7:30 PM")
        cmbWorkdayStartTime.Items.Add("8:00 PM")
        cmbWorkdayStartTime.Items.Add("8:30 PM")
        cmbWorkdayStartTime.Items.Add("9:00 PM")
        cmbWorkdayStartTime.Items.Add("9:30 PM")
        cmbWorkdayStartTime.Items.Add("10:00 PM")
        cmbWorkdayStartTime.Items.Add("10:30 PM")
        cmbWorkdayStartTime.Items.Add("11:00 PM")
        cmbWorkdayStartTime.Items.Add("11:30 PM")

        cmbWorkdayLength.Items.Clear()
        ' Items are added as Integers; ReadData and WriteData work through the Text, via Val.
        For intCount As Integer = 1 To 24
            cmbWorkdayLength.Items.Add(intCount)
        Next

        cmbScreenResolution.Items.Clear()
        cmbScreenResolution.Items.Add("Normal (1024 x 768)")
        cmbScreenResolution.Items.Add("Netbook (1024 x 600)")

        'populate receipt printer combo
        Dim pd As New System.Drawing.Printing.PrintDocument
        Dim default_printer As String = pd.PrinterSettings.PrinterName

        cmbReceiptPrinter.Items.Clear()
        ' Names come from the Windows printer list; the saved receipt printer name is later set as
        ' Text even if it isn't in the list.
        For Each printer As String In System.Drawing.Printing. _
              PrinterSettings.InstalledPrinters
            cmbReceiptPrinter.Items.Add(printer)

        Next

    End Sub

    Private Sub btnFindPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindPicture.Click
        ' The shared caller variable is set before the picture dialog opens.
        strPublicPictureAddEditCalledFrom = "frmSettingsMain"
        frmToolsPictureAddEdit.ShowDialog()
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub btnTimeOffColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimeOffColor.Click

        ' Cancelling leaves the current colour untouched.
        If ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' ToArgb includes alpha, so opaque colours come out negative: opaque red is &HFFFF0000,
        ' stored as -65536.
        intTimeOffColor = ColorDialog1.Color.ToArgb

        PictureBox1.BackColor = Color.FromArgb(intTimeOffColor)


    End Sub

    ''' <summary>
    ''' Wired to btnFooterPayReceipt; sets the shared strPublicFooterType, in lower case, before the
    ''' footer dialog opens.
    ''' </summary>
    Private Sub btnFooterPayReceipt_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFooterPayReceipt.Click
        strPublicFooterType = "pay receipt"
        frmSettingsFooters.ShowDialog()
    End Sub

    Private Sub cmbWorkdayLength_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbWorkdayLength.LostFocus
        ' Rounds half to even, the Math.Round default: "7.5" becomes 8 and "8.5" also becomes 8.
        ' Non-numeric text becomes 0, which Validations later turns into 8.
        cmbWorkdayLength.Text = Math.Round(Val(cmbWorkdayLength.Text), 0)
    End Sub

    ''' <summary>
    ''' Called from Load after ReadData; only the loyalty option is restricted.
    ''' </summary>
    Private Sub LiteDisables()
        chkEnableLoyaltyPoints.Enabled = False
        chkEnableLoyaltyPoints.Checked = False

    End Sub

    Private Sub btnEmailSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmailSettings.Click
        frmSettingsEmailSettings.ShowDialog()
    End Sub

    Private Sub chkProcessCreditCards_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProcessCreditCards.CheckedChanged

        ' Also fires when ReadData sets Checked, keeping the payment settings button in step with
        ' the box.
        If chkProcessCreditCards.Checked Then
            btnPaymentProcessSettings.Enabled = True
        Else
            btnPaymentProcessSettings.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Replaces &amp; with "and", removes apostrophes and trims: " Bob's Hair &amp; Nails " becomes
    ''' "Bobs Hair and Nails".
    ''' </summary>
    Private Sub txtBusinessName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBusinessName.LostFocus
        txtBusinessName.Text = Replace(txtBusinessName.Text, "&", "and")
        txtBusinessName.Text = Replace(txtBusinessName.Text, "'", "")
        txtBusinessName.Text = txtBusinessName.Text.Trim
    End Sub

    Private Sub txtBusinessName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBusinessName.TextChanged

    End Sub

    Private Sub btnTimeClockSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimeClockSettings.Click
        frmSettingsTimeClock.ShowDialog()
    End Sub

    Private Sub chkUseEmployeeSchedule_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseEmployeeSchedule.CheckedChanged

    End Sub

    Private Sub btnReturnFooter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturnFooter.Click
        ' Same shared footer variable as the pay receipt button, here set to "return".
        strPublicFooterType = "return"
        frmSettingsFooters.ShowDialog()
    End Sub

    Private Sub btnApptOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApptOptions.Click
        frmSettingsApptOptions.ShowDialog()
    End Sub

    Private Sub btnFindAutoBackupLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindAutoBackupLocation.Click

        Dim fBrowse As New FolderBrowserDialog
        With fBrowse
            .RootFolder = Environment.SpecialFolder.Desktop
            .SelectedPath = "c:\calvator\"
            .Description = "Select the source directory"

            ' Only an OK result copies the chosen folder; cancelling keeps the existing path.
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                txtAutoBackupLocation.Text = .SelectedPath
            End If
        End With

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' Opens help by its PDF file name through DisplayHelp.
        DisplayHelp("SSSettings.pdf")

    End Sub

    Private Sub btnReceiptPrinterFooterSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceiptPrinterFooterSettings.Click

        frmSettingsReceiptPrinterFooter.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reachable only while the button is enabled, which follows chkProcessCreditCards.
    ''' </summary>
    Private Sub btnPaymentProcessSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaymentProcessSettings.Click

        frmSettingsPaymentProcessing.ShowDialog()

    End Sub

    ''' <summary>
    ''' Wired to btnLogos. When strPublicSoftwareType is "Lite" it shows LiteVersionMessage instead
    ''' of the picture dialog.
    ''' </summary>
    Private Sub btnLogos_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogos.Click
        If strPublicSoftwareType = "Lite" Then
            LiteVersionMessage()
        Else
            strPublicPictureAddEditCalledFrom = "frmSettingsMain"

            frmToolsPictureAddEdit.ShowDialog()
        End If
    End Sub

    Private Sub btnAdditionalPayReceiptFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdditionalPayReceiptFields.Click
        frmSettingsAdditionalPayReceiptFields.ShowDialog()

    End Sub
End Class
