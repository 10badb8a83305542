' Runs the once-a-day cash open and close for the shop's DayClose table, whose name ends in
' strPublicAppInitials. On load, the row for today's opening date picks the form's mode: no row
' means open the day, a row whose ClosingCash is 0 means close it, and anything else shows the
' saved figures read-only. Saving at open inserts a row with the opening cash and zero totals.
' Saving at close totals today's sales and item types, works out the variance and updates that
' same row by intDayCloseID. Only after that is the report button enabled.
Imports System.Data.SqlServerCe

Public Class frmDayCloseReport

    ''' <summary>
    ''' Holds "DayOpen" or "DayClose" as set by the setup methods. It stays empty in report-only
    ''' mode, so the save handler then does nothing.
    ''' </summary>
    Private strType As String
    Private booPassMoneyValidation As Boolean
    Private dblServicesSales As Double
    Private dblProductSales As Double
    Private dblCashSales As Double
    Private dblClosingCash As Double
    Private dblOpeningCash As Double
    Private dblCreditCardSales As Double
    Private dblCheckSales As Double
    Private dblServicePackageSales As Double
    Private dblCashAmountAtEndOfDay As Double
    Private dblVariance As Double
    Private dblTotal1 As Double
    Private dblTotal2 As Double
    ''' <summary>
    ''' The ID of today's DayClose row, read on load. WriteClosingCash uses it to update exactly
    ''' that row.
    ''' </summary>
    Private intDayCloseID As Integer
    Private booCreatedBlankImage1 As Boolean

    ''' <summary>
    ''' Fills a 230 by 180 bitmap with white, saves it as a .bmp at a fixed path and then sets
    ''' booCreatedBlankImage1.
    ''' </summary>
    Private Sub CreateBlankImage1()
        Dim bm As New Bitmap(230, 180)
        Dim g As Graphics
        Dim myBrush As New SolidBrush(Color.Red)
        Dim myBrushBlue As New SolidBrush(Color.Blue)
        Dim myBrushGreen As New SolidBrush(Color.Green)
        Dim myBrushWhite As New SolidBrush(Color.White)
        Dim myPen As Pen

        g = Graphics.FromImage(bm)

        myPen = New Pen(Color.Black, 2)

        g.FillRectangle(myBrushWhite, 0, 0, 230, 180)
        bm.Save("c:\CalvaTor\tmpLogo1.bmp")
        booCreatedBlankImage1 = True

        Exit Sub
    End Sub

    Private Sub frmDayCloseReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The boxes are emptied before the mode is chosen, so only the setup methods fill them.
        ClearFields()

        Me.CancelButton = btnClose

        Me.Text = "Day Close Report " & Format(Date.Now, "d")

        Dim objCE_Cmd As SqlCeCommand
        Dim cnCE As SqlCeConnection
        Dim drCE As SqlCeDataReader

        Dim strSelectQuery As String

        Try
            ' Today's date is concatenated as text, and WriteOpeningCash writes its date the same
            ' way. A match depends on both using the same date format.
            strSelectQuery = "SELECT * from DayClose" & strPublicAppInitials & " where OpeningCashDateTime = '" & Date.Today & "'"

            cnCE = New SqlCeConnection(strPublicConnectionString)
            cnCE.Open()

            objCE_Cmd = New SqlCeCommand(strSelectQuery, cnCE)

            drCE = objCE_Cmd.ExecuteReader

            ' No row yet for today means the day has not been opened.
            If Not drCE.Read Then
                SetupForDayOpen()
            Else
                ' Keep the row ID and opening cash for the close and report-only setups, which
                ' show the opening figure.
                intDayCloseID = drCE("ID")
                dblOpeningCash = Val("" & drCE("OpeningCash"))

                If IsDBNull(Val("" & drCE("ClosingCash"))) Then
                    SetupForDayClose()
                    Exit Sub
                Else
                    ' WriteOpeningCash inserts ClosingCash as 0, so 0 marks a day that is opened
                    ' but not yet closed.
                    If Val("" & drCE("ClosingCash")) = 0 Then
                        SetupForDayClose()
                        drCE.Close()
                        cnCE.Close()
                        Exit Sub
                    Else
                        ' A nonzero closing cash means the day is finished, and the saved values
                        ' are only shown.
                        dblClosingCash = Val(drCE("ClosingCash"))
                        SetupForReportOnly()
                    End If
                End If
            End If
            drCE.Close()
            cnCE.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    Private Sub ClearFields()
        txtOpeningCash.Text = ""
        txtClosingCash.Text = ""
    End Sub

    Private Sub btnRunReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunReport.Click
        frmRptTotalsDayClose.ShowDialog()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click

        Dim strMessage As String
        Dim result As DialogResult

        ' At day open a confirmed save inserts the row and closes the form.
        If strType = "DayOpen" Then
            strMessage = "Save " & txtOpeningCash.Text & " as Opening Cash?" & vbCrLf & _
                            "This will not be able to be changed later."
            result = MessageBox.Show(strMessage, _
             "", MessageBoxButtons.YesNo, _
             MessageBoxIcon.Exclamation)

            If result.Equals(DialogResult.Yes) Then
                WriteOpeningCash()
                Me.Close()
            End If
        ElseIf strType = "DayClose" Then
            strMessage = "Save " & txtClosingCash.Text & " as Closing Cash?" & vbCrLf & _
                            "This will not be able to be changed later."
            result = MessageBox.Show(strMessage, _
             "", MessageBoxButtons.YesNo, _
             MessageBoxIcon.Exclamation)

            If result.Equals(DialogResult.Yes) Then
                WriteClosingCash()
                txtClosingCash.ReadOnly = True
                btnRunReport.Enabled = True
                btnSaveAndClose.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Inserts today's DayClose row. The sales columns and ClosingCash start at 0, and that 0
    ''' closing value is what the load step checks to offer the day close.
    ''' </summary>
    Private Sub WriteOpeningCash()

        Try
            'Insert Opening Cash into table: DayClose+strPublicAppInitials
            Dim cnCE As New SqlCeConnection(strPublicConnectionString)
            Dim strInsertString As String, objCE_Cmd As SqlCeCommand
            strInsertString = "Insert into DayClose" & strPublicAppInitials & " ("
            strInsertString = strInsertString & "OpeningCashDateTime,"
            strInsertString = strInsertString & "OpeningCashUser,"
            strInsertString = strInsertString & "OpeningCash,"
            strInsertString = strInsertString & "ClosingCash,"
            strInsertString = strInsertString & "CashSales,"
            strInsertString = strInsertString & "CreditCardSales,"
            strInsertString = strInsertString & "CheckSales,"
            strInsertString = strInsertString & "ProductSales,"
            strInsertString = strInsertString & "ServiceSales,"
            strInsertString = strInsertString & "ServicePackageSales,"
            strInsertString = strInsertString & "Variance"
            strInsertString = strInsertString & ")" & " Values ( "
            strInsertString = strInsertString & "'" & Date.Today & "'," 'OpeningCashDateTime
            ' The login ID is passed as a parameter. The opening cash goes through ParseCashText,
            ' so the formatted box text such as "1,200.00" becomes 1200.
            strInsertString = strInsertString & "@OpeningCashUser," 'OpeningCashUser
            strInsertString = strInsertString & "" & ParseCashText(txtOpeningCash.Text) & ", " 'OpeningCash
            strInsertString = strInsertString & 0 & "," 'ClosingCash 
            strInsertString = strInsertString & 0 & "," 'CashSales
            strInsertString = strInsertString & 0 & "," 'CreditCardSales
            strInsertString = strInsertString & 0 & "," 'CheckSales
            strInsertString = strInsertString & 0 & "," 'ProductSales
            strInsertString = strInsertString & 0 & "," 'ServiceSales
            strInsertString = strInsertString & 0 & "," 'ServicePackageSales
            strInsertString = strInsertString & 0 'Variance
            strInsertString = strInsertString & ")"

            objCE_Cmd = New SqlCeCommand(strInsertString, cnCE)
            objCE_Cmd.Parameters.AddWithValue("@OpeningCashUser", "" & strPublicLoginID)
            cnCE.Open()
            objCE_Cmd.ExecuteNonQuery()
            cnCE.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            modUtils.LogError(Me.Name.ToString & ":" & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' Sums today's SalesMain payments for this app and finds the drawer variance. It then writes
    ''' the closing figures and the per-type item totals into the row found on load.
    ''' </summary>
    Private Sub WriteClosingCash()

        'Get cash sales for day
        Dim dblCashSales As Double = 0
        Dim dblCheckSales As Double = 0
        Dim dblCreditCardSales As Double = 0
        Dim dblTotalSales As Double = 0

        Try
            Dim objCE_Cmd As SqlCeCommand
            Dim cnCE As SqlCeConnection

            cnCE = New SqlCeConnection(strPublicConnectionString)

            Dim strSelectQuery As String
            ' LIKE with % on both sides matches any APPID that contains strPublicAppID.
            strSelectQuery = "SELECT * from SalesMain where DateOfSale = '" & Date.Today & "' and APPID LIKE @AppID"
            Dim drCE As SqlCeDataReader
            cnCE.Open()
            objCE_Cmd = New SqlCeCommand(strSelectQuery, cnCE)
            objCE_Cmd.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            drCE = objCE_Cmd.ExecuteReader
            While drCE.Read = True
                ' Val turns each column to a number and is 0 for text that does not start with a
                ' number. If the query fails, the totals stay 0 and the update below still runs
                ' with them.
                dblCashSales = dblCashSales + Val(drCE("CashAmount"))
                dblCheckSales = dblCheckSales + Val(drCE("CheckAmount"))
                dblCreditCardSales = dblCreditCardSales + Val(drCE("CreditCardAmount"))
                dblTotalSales = dblTotalSales + Val(drCE("TotalAmount"))
            End While
            drCE.Close()
            cnCE.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

        'Calculate funds in drawer
        Me.dblCashSales = dblCashSales
        ' The local totals shadow the fields, so cash sales is copied to the field. The drawer
        ' growth is closing minus opening. For example, opening 100 and closing 350 gives 250.
        dblCashAmountAtEndOfDay = ParseCashText(txtClosingCash.Text) - ParseCashText(txtOpeningCash.Text)
        If dblCashSales = dblCashAmountAtEndOfDay Then
            dblVariance = 0
        Else
            ' The variance is cash sales minus drawer growth. With 240 in cash sales and 250
            ' growth it is -10, so a negative value means the drawer holds more than the sales
            ' account for.
            dblVariance = dblCashSales - dblCashAmountAtEndOfDay
        End If

        'WRITE CLOSING CASH TO TABLE
        Try
            Dim cnCE As New SqlCeConnection
            Dim objCE_Cmd As New SqlCeCommand
            'Update
            cnCE = New SqlCeConnection(strPublicConnectionString)
            cnCE.Open()

            'SELECT and compile totals for items
            Dim strUpdateQuery = "Update DayClose" & strPublicAppInitials & " SET "
            strUpdateQuery &= "ClosingCash=" & ParseCashText(txtClosingCash.Text) & ", "
            strUpdateQuery &= "CashSales=" & dblCashSales & ", "
            strUpdateQuery &= "CheckSales=" & dblCheckSales & ", "
            strUpdateQuery &= "CreditCardSales=" & dblCreditCardSales & ", "
            ' The closing timestamp is the full current date and time, while the opening date
            ' holds only the date.
            strUpdateQuery &= "ClosingCashDateTime='" & Date.Now & "', "
            ' Each GetItemAmounts call runs its own queries over today's closed tickets, once per
            ' item type.
            strUpdateQuery += "ServicePackageSales=" & GetItemAmounts("Service Packages") & ", "
            strUpdateQuery += "ProductSales=" & GetItemAmounts("Products") & ", "
            strUpdateQuery += "ServiceSales=" & GetItemAmounts("Services") & ", "
            strUpdateQuery &= "Variance=" & dblVariance & " "
            ' Only the row loaded at form load is updated.
            strUpdateQuery &= "where ID=" & intDayCloseID & ""


            objCE_Cmd = New SqlCeCommand(strUpdateQuery, cnCE)
            objCE_Cmd.ExecuteNonQuery()
            cnCE.Close()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Sub

    ''' <summary>
    ''' This returns the day's TotalPrice sum for one ItemType, added up ticket by ticket over
    ''' checked-out tickets created today. It returns 0 when there are none.
    ''' </summary>
    Private Function GetItemAmounts(ByVal ItemType As String)

        GetItemAmounts = 0

        Try
            Dim strSelectQuery As String
            ' Both date limits are passed as parameters. Any time on today's date is within today
            ' at midnight and before tomorrow at midnight.
            strSelectQuery = "SELECT ID from SalesTicketsMainSalon where Closed=1 and CreationDateTime>=@Today and CreationDateTime<@Tomorrow"

            Dim objCE_Cmd As SqlCeCommand, cnCE As SqlCeConnection, drCE As SqlCeDataReader
            cnCE = New SqlCeConnection(strPublicConnectionString)
            cnCE.Open()
            objCE_Cmd = New SqlCeCommand(strSelectQuery, cnCE)
            objCE_Cmd.Parameters.AddWithValue("@Today", Date.Today)
            objCE_Cmd.Parameters.AddWithValue("@Tomorrow", Date.Today.AddDays(1))

            drCE = objCE_Cmd.ExecuteReader

            ' Each ticket gets its own second connection and query while the outer reader stays
            ' open on the first connection.
            While drCE.Read = True
                Dim strSelectItems As String
                Try
                    strSelectItems = "SELECT SUM(TotalPrice) as SumTotalPrice from SalesTicketsItemsSalon" & _
                                            " where ItemType=@ItemType and SalesTicketsMainID=" & drCE("ID")
                    Dim cnCE2 As SqlCeConnection, objCE_Cmd2 As SqlCeCommand, drCE2 As SqlCeDataReader
                    cnCE2 = New SqlCeConnection(strPublicConnectionString)
                    cnCE2.Open()
                    objCE_Cmd2 = New SqlCeCommand(strSelectItems, cnCE2)
                    objCE_Cmd2.Parameters.AddWithValue("@ItemType", "" & ItemType)

                    drCE2 = objCE_Cmd2.ExecuteReader

                    If drCE2.Read = True Then
                        ' SUM over no matching items gives NULL, and "" & NULL is an empty string,
                        ' which Val reads as 0. For example, tickets summing 30 and none give 30.
                        GetItemAmounts = GetItemAmounts + Val("" & drCE2("SumTotalPrice"))
                    End If

                    drCE2.Close()
                    cnCE2.Close()

                Catch ex As Exception
                    strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
                    modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try
            End While
            drCE.Close()
            cnCE.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try

    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtClosingCash_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClosingCash.LostFocus
        ' Non-numeric text reads as 0. The box is then reformatted to the app's rounding
        ' places.
        txtClosingCash.Text = FormatNumber(ParseCashText(txtClosingCash.Text), intPublicRoundingDecimalPlaces)
    End Sub

    Private Sub txtOpeningCash_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOpeningCash.LostFocus
        ' Reformats the opening box the same way as the closing box when it loses focus.
        txtOpeningCash.Text = FormatNumber(ParseCashText(txtOpeningCash.Text), intPublicRoundingDecimalPlaces)
    End Sub

    ''' <summary>
    ''' Opening mode: only the opening box and its label are active, and the report stays off until
    ''' the day is closed.
    ''' </summary>
    Private Sub SetupForDayOpen()
        strType = "DayOpen"
        txtOpeningCash.Enabled = True
        txtClosingCash.Enabled = False
        lblOpeningCash.Enabled = True
        lblClosingCash.Enabled = False
        btnRunReport.Enabled = False
        txtOpeningCash.ReadOnly = False
    End Sub

    ''' <summary>
    ''' Closing mode: the opening cash from the row is shown read-only and only the closing box can
    ''' be edited.
    ''' </summary>
    Private Sub SetupForDayClose()
        strType = "DayClose"
        txtClosingCash.Enabled = True
        txtOpeningCash.ReadOnly = True
        lblClosingCash.Enabled = True
        btnRunReport.Enabled = False
        btnSaveAndClose.Enabled = True
        txtOpeningCash.Text = FormatNumber(dblOpeningCash, intPublicRoundingDecimalPlaces)
    End Sub

    ''' <summary>
    ''' Report-only mode shows both saved amounts read-only. strType is not set here, so the save
    ''' button and its handler stay inactive.
    ''' </summary>
    Private Sub SetupForReportOnly()
        btnRunReport.Enabled = True
        txtOpeningCash.ReadOnly = True
        txtClosingCash.ReadOnly = True
        txtOpeningCash.Text = FormatNumber(dblOpeningCash, intPublicRoundingDecimalPlaces)
        txtClosingCash.Text = FormatNumber(dblClosingCash, intPublicRoundingDecimalPlaces)
        btnSaveAndClose.Enabled = False
    End Sub

    Private Sub GetClosingCash()
    End Sub

    ''' <summary>
    ''' Reads money text in the current culture, with group separators allowed, so text from
    ''' FormatNumber reads back correctly. For example, "1,234.50" gives 1234.5, where Val alone
    ''' would stop at the comma and give 1. Other text falls back to Val, which takes any leading
    ''' number or else 0.
    ''' </summary>
    Private Function ParseCashText(ByVal strText As String) As Double
        Dim dblValue As Double
        If Double.TryParse(strText, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.CurrentCulture, dblValue) Then
            Return dblValue
        End If
        Return Val(strText)
    End Function

End Class
