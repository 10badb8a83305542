Imports System.Reflection
Imports System.Data.SqlServerCe

Public Class frmToolsSoftwareActivation

    Private strSQL
    ''' <summary>
    ''' strCustomerCode is the text shown, copied and announced to the user; it is set from
    ''' strBusName on load and from the text box in txtBusinessName_LostFocus.
    ''' </summary>
    Private strBusName, strCustomerCode, strEncrKeyCode, strEncrBusName, strTransExpireDate, strLabel1Text, strCDSerialNumber As String
    Public strActivationCode, strVersionType As String
    Private booPassValidation, booFirstRun, booShowBusNameTextBox As Boolean
    Private strAppType, strInternetActivationCode, strExpireDate As String
    Private booActivationAttemptsTableWritten, booDisplayedReturnPolicy As Boolean
    ''' <summary>
    ''' Raw values cached by LoadSettings2, kept exactly as GetSettings2 returns them.
    ''' </summary>
    Private strLD2, strLD1, strXT2, strXT6, strXT7 As String
    Private cn As SqlCeConnection ' ADO.NET connection object
    Private cmd As SqlCeCommand ' ADO.NET command object
    Private dr As SqlCeDataReader ' ADO.NET data reader object
    Private cb As SqlCeCommandBuilder ' ADO.NET comand builder object

    Private Sub frmToolsSoftwareActivation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        booDisplayedReturnPolicy = False
        Me.txtActivationCode.Text = ""


        PopulateInstructions()
        LoadSettings2()
        GetBusinessName()
        Dim strLicenseType As String
        ' An empty stored name means the user may type one; once a name is stored the box is
        ' locked, so the text that both checks encrypt stays fixed.
        If strBusName = "" Then
            Me.txtCustomerCode.Enabled = True
        Else
            Me.txtCustomerCode.Enabled = False
        End If
        If Trim(strBusName) = "" Then
            MsgBox("Please enter your Business Name.", MsgBoxStyle.Information)

        End If
        ' The customer code is the business name itself; both checks encrypt the text box
        ' contents, not this field.
        strCustomerCode = strBusName
        Me.txtCustomerCode.Text = strBusName
        PopulateLblRegInfo()
        Call WhatIsMyCustomerCode()

        ' LD2 is re-read and decrypted here rather than taken from strLD2. Monthly tiers are
        ' written by ActivateProcedure as strings ending in the seven characters "monthly".
        strLicenseType = GetSettings2("LD2")
        strLicenseType = Dcrypt(strLicenseType)
        If ParseSuffix(strLicenseType, 7) = "monthly" Then
            Me.chkMonthlyActivation.Checked = True
        End If

    End Sub
    Private Sub LoadSettings2()
        strLD1 = GetSettings2("LD1")
        strLD2 = GetSettings2("LD2")
        strXT2 = GetSettings2("XT2")
        strXT6 = GetSettings2("XT6")
        strXT7 = GetSettings2("XT7")
    End Sub
    Private Sub PopulateLblRegInfo()
        Dim strVersionInfo As String

        ' Version text comes from the running assembly's file, and only its major and build parts
        ' are shown.
        Dim myFileVersionInfo As FileVersionInfo = _
        FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)


        strVersionInfo = "Version: " & myFileVersionInfo.FileMajorPart & " Build: " & myFileVersionInfo.FileBuildPart & vbNewLine
        strVersionInfo = strVersionInfo & "Customer Code: " & strCustomerCode
        myFileVersionInfo = Nothing ' Release to memory
        Me.txtRegInfo.Text = strVersionInfo
    End Sub
    ''' <summary>
    ''' Trims the box and warns that the name is final, then refreshes strCustomerCode and the info
    ''' box from the box.
    ''' </summary>
    Private Sub txtBusinessName_LostFocus()

        Dim strMsg As String
        Me.txtCustomerCode.Text = Trim(Me.txtCustomerCode.Text)

        strMsg = "Make sure you have entered your correct Business Name!!" & vbNewLine
        strMsg = strMsg & "Once the Business Name is set, it cannot be changed!!"
        MsgBox(strMsg, MsgBoxStyle.Exclamation)

        strCustomerCode = Me.txtCustomerCode.Text
        PopulateLblRegInfo()


    End Sub
    Private Sub txtUnlockCode_LostFocus()

        ' Normalizes the entered code: trimmed, all spaces removed and lowercased before a check
        ' reads it.
        Me.txtActivationCode.Text = Trim(Me.txtActivationCode.Text)
        Me.txtActivationCode.Text = Replace(Me.txtActivationCode.Text, " ", "") 'Remove any spaces as a last resort
        Me.txtActivationCode.Text = LCase(Me.txtActivationCode.Text)
    End Sub
    ''' <summary>
    ''' Works directly on the splash form's controls and its booExpired flag. The OK button is moved
    ''' to a fixed point once Activate is hidden.
    ''' </summary>
    Private Sub SetupFormGoodReg()
        MsgBox("Activation code Accepted!", MsgBoxStyle.Information, "")
        frmToolsSplash.btnActivate.Visible = False ' Don't let the user press Activate!
        frmToolsSplash.btnOK.Visible = True ' Only display the OK button!
        frmToolsSplash.btnOK.Location = New Point(279, 200) 'Move and center the OK button
        frmToolsSplash.booExpired = False ' Good registration-can run as many times as desired
        frmToolsSplash.lblMessage.Text = ""
        frmToolsSplash.lblMessage.Text = "Activation Code Accepted."

    End Sub
    ''' <summary>
    ''' E2 holds the encrypted copy written by WriteBusNameToDB. When that decrypts to empty, the
    ''' plain BusinessName text setting is used instead.
    ''' </summary>
    Private Sub GetBusinessName()
        strBusName = BusDcrypt(GetSettings2("E2"))
        If strBusName = "" Then
            strBusName = GetStringSetting("SettingsMain", "BusinessName")
        End If
    End Sub
    ''' <summary>
    ''' Sums Val of the encrypted name, Val of the transformed current month-year and 100000000,
    ''' subtracts Val of the code, and compares the result to one constant per tier; the first match
    ''' wins. Because the month term comes from today's date, a monthly code matches only in the
    ''' month it was made for. Example: name term 12345678 and month term 1000 give 112346678, so
    ''' the Uno tier needs code 57500255, since 112346678 − 57500255 = 54846423.
    ''' </summary>
    Private Sub MonthlyActivate()
        strPublicProcedureName = MethodBase.GetCurrentMethod().Name
        strEncrBusName = AlphaTranss(BusNcrypt(Me.txtCustomerCode.Text))
        strActivationCode = Me.txtActivationCode.Text

        If (Val(strEncrBusName) + Val(AlphaTranss(GetMonthYear(Date.Now))) + 100000000) - Val(strActivationCode) = 54846423 Then
            ' Every branch sets strPublicAppType and strVersionType before ActivateProcedure,
            ' which overwrites strVersionType with the same string.
            strVersionType = "freqownunomonthly"
            strPublicAppType = "Uno"
            ActivateProcedure(strVersionType)
            Exit Sub

        ElseIf (Val(strEncrBusName) + Val(AlphaTranss(GetMonthYear(Date.Now))) + 100000000) - Val(strActivationCode) = 55423423 Then
            strPublicAppType = "Express"
            strVersionType = "freqownexpressmonthly"
            ActivateProcedure("freqownexpressmonthly")
            Exit Sub

        ElseIf (Val(strEncrBusName) + Val(AlphaTranss(GetMonthYear(Date.Now))) + 100000000) - Val(strActivationCode) = 37612123 Then
            strPublicAppType = "Pro"
            strVersionType = "freqownpromonthly"
            ActivateProcedure("freqownpromonthly")

            Exit Sub

        ElseIf (Val(strEncrBusName) + Val(AlphaTranss(GetMonthYear(Date.Now))) + 100000000) - Val(strActivationCode) = 76142423 Then
            strPublicAppType = "Studio"
            strVersionType = "freqownstudiomonthly"
            ActivateProcedure("freqownstudiomonthly")

            Exit Sub

        ElseIf (Val(strEncrBusName) + Val(AlphaTranss(GetMonthYear(Date.Now))) + 100000000) - Val(strActivationCode) = 94751423 Then
            strPublicAppType = "Enterprise"
            strVersionType = "freqownenterprisemonthly"
            ActivateProcedure("freqownenterprisemonthly")

            Exit Sub


        Else
            ' No constant matched, so nothing is written and the form stays open for another try.
            MsgBox("Invalid Activation Code, please re-enter.", MsgBoxStyle.Exclamation)
        End If
    End Sub
    ''' <summary>
    ''' Returns Ncrypt of the month digits followed by the year digits. ActivateProcedure calls it
    ''' with a date one month ahead to store the XT6 value.
    ''' </summary>
    Private Function GetMonthYear(ByVal StartDate As Date)
        GetMonthYear = 0
        StartDate = Format(StartDate, "MM/dd/yyyy")
        GetMonthYear = Ncrypt(ParseDate(StartDate, "Month") & ParseDate(StartDate, "Year"))
    End Function
    ''' <summary>
    ''' Splits on "/" and returns part 0 for "Month" and part 2 for any other value. Text with fewer
    ''' than three parts makes index 2 throw.
    ''' </summary>
    Private Function ParseDate(ByVal DateToParse As String, ByVal MonthOrYear As String)
        Dim strDateToParse As String
        strDateToParse = DateToParse
        Dim strArray As String() = strDateToParse.Split("/".ToCharArray())

        If MonthOrYear = "Month" Then
            Return strArray(0)
        Else
            Return strArray(2)
        End If
    End Function
    ''' <summary>
    ''' Same check as MonthlyActivate without the month term, and with Multi in place of Studio and
    ''' no Enterprise tier. Example: name term 12345678 gives 112345678, so Pro (37612123) needs
    ''' code 74733555. Val reads only leading digits, so Val("123abc") is 123 and a code starting
    ''' with a letter counts as 0.
    ''' </summary>
    Private Sub Activate()
        strPublicProcedureName = MethodBase.GetCurrentMethod().Name
        strEncrBusName = AlphaTranss(BusNcrypt(Me.txtCustomerCode.Text))
        strActivationCode = Me.txtActivationCode.Text

        If (Val(strEncrBusName) + 100000000) - Val(strActivationCode) = 54846423 Then
            strVersionType = "freqownuno"
            strPublicAppType = "Uno"
            ActivateProcedure("freqownuno")
            Exit Sub
        ElseIf (Val(strEncrBusName) + 100000000) - Val(strActivationCode) = 55423423 Then
            strPublicAppType = "Express"
            strVersionType = "freqownexpress"
            ActivateProcedure("freqownexpress")
            Exit Sub
        ElseIf (Val(strEncrBusName) + 100000000) - Val(strActivationCode) = 37612123 Then
            strPublicAppType = "Pro"
            strVersionType = "freqownpro"
            ActivateProcedure("freqownpro")

            Exit Sub
        ElseIf (Val(strEncrBusName) + 100000000) - Val(strActivationCode) = 76142423 Then
            strPublicAppType = "Multi"
            strVersionType = "freqownmulti"
            ActivateProcedure("freqownmulti")

            Exit Sub

        Else
            MsgBox("Invalid Activation Code, please re-enter.", MsgBoxStyle.Exclamation)
        End If

    End Sub
    ''' <summary>
    ''' Loads the decrypted stored tier into strAppType before either check runs.
    ''' </summary>
    Private Sub GetLocalAppType()
        strPublicProcedureName = MethodBase.GetCurrentMethod().Name
        strAppType = Dcrypt(GetSettings2("LD2"))
    End Sub
    Private Sub ValidateLoginProc()
        strPublicProcedureName = MethodBase.GetCurrentMethod().Name
        Dim strValidateLogin As String

        strValidateLogin = GetStringSetting("Settings" & strPublicAppInitials, "ValidateLogin")
        ' The update runs only when the setting is blank or decrypts to "validateloginno".
        If IsDBNull(strValidateLogin) Or Trim(strValidateLogin) = "" Or Dcrypt(strValidateLogin) = "validateloginno" Then
            ' The UPDATE has no WHERE clause, so the columns are set on every row of the Settings
            ' table named with strPublicAppInitials. It turns login validation on and sets the
            ' admin password to an encrypted default.
            strSQL = "Update Settings" & strPublicAppInitials & " SET "
            strSQL = strSQL + "ValidateLogin='" & Ncrypt("validateloginyes") & "',"
            strSQL = strSQL + "AdminPassword='" & Ncrypt("admin") & "',"
            strSQL = strSQL + "AdminPasswordLastUpdatedDateTime='" & DateTime.Now & "'"
            RunSQL(strSQL, Me.Name.ToString & ":" & MethodBase.GetCurrentMethod().Name) ' Do the Update

            MsgBox("Order Saved.", MsgBoxStyle.Information)

            Dim strMsg As String
            strMsg = "Logins must be validated for multi-user operation" & vbNewLine
            strMsg = strMsg & "Admin login:" & vbNewLine
            strMsg = strMsg & "LoginID: 'admin'" & vbNewLine
            strMsg = strMsg & "Password: 'admin'"
            MsgBox(strMsg, MsgBoxStyle.Exclamation)
        End If
    End Sub
    ''' <summary>
    ''' Takes the tier string, writes it encrypted to LD2 and UC, resets XT3, stores the name and
    ''' records XT4. Success then updates the splash form and closes this form.
    ''' </summary>
    Private Sub ActivateProcedure(ByVal strActivateProcVar)
        strPublicProcedureName = MethodBase.GetCurrentMethod().Name
        Try
            WriteSettings2("LD2", Ncrypt(strActivateProcVar))
            strVersionType = strActivateProcVar
            WriteSettings2("UC", Ncrypt(strActivateProcVar))

            WriteSettings2("XT3", Ncrypt("empty"))

            If Me.chkMonthlyActivation.Checked = True Then
                ' Only monthly activations write XT6, holding next month's GetMonthYear value,
                ' which Ncrypt has already encrypted.
                WriteSettings2("XT6", GetMonthYear(Date.Now.AddMonths(1)))
            End If

            WriteBusNameToDB() ' Store the Business name so it can be used for reports and forms
            WriteSettings2("XT4", Ncrypt(strVersionType))
            ' If any write throws, the catch shows a message and the form stays open. Settings
            ' written before the failure remain.
            SetupFormGoodReg()
            Me.Close()
        Catch ex As Exception
            MsgBox("SS experienced an activation error." & vbNewLine & _
                    "Please contact ZennoVo Technologies to resolve this issue.", MsgBoxStyle.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps two copies, an encrypted E2 and plain text. GetBusinessName reads them in that order.
    ''' </summary>
    Private Sub WriteBusNameToDB()
        strPublicProcedureName = MethodBase.GetCurrentMethod().Name
        WriteSettings2("E2", BusNcrypt(Me.txtCustomerCode.Text))
        WriteTextSetting("SettingsMain", "BusinessName", Me.txtCustomerCode.Text)
    End Sub
    Private Sub PopulateInstructions()


        Me.lblInstructions.Text = "Once you have purchased your software, you are required to Register/Activate it." & vbNewLine & vbNewLine
        Me.lblInstructions.Text = Me.lblInstructions.Text & _
                                "NOTE: The Activation Code and the Customer Code are not the same." & _
                                "If you enter the Customer Code in the Activation Code field, your software will not be activated." & vbNewLine & vbNewLine
        Me.lblInstructions.Text = Me.lblInstructions.Text & _
                                "NOTE: An internet connection is not required on this computer in order to activate this software." & vbNewLine & vbNewLine


        Me.lblInstructions.Text = Me.lblInstructions.Text & "To Activate:" & vbNewLine
        Me.lblInstructions.Text = Me.lblInstructions.Text & "1. Your Customer Code is CASE SENSITIVE." & vbNewLine
        Me.lblInstructions.Text = Me.lblInstructions.Text & "2.  CAREFULLY write down the Customer Code.  Include all characters-even dashes, capitals and spaces-this is all a part of your Customer Code.  **IF THE CUSTOMER CODE YOU GIVE US DOES NOT *EXACTLY* MATCH THE CUSTOMER CODE BELOW, THE ACTIVATION CODE WE GENERATE FOR YOU WILL NOT WORK!**" & vbNewLine
        Me.lblInstructions.Text = Me.lblInstructions.Text & "3.  Go to a computer that has internet access and login to http://support.ralratec.com." & vbNewLine
        Me.lblInstructions.Text = Me.lblInstructions.Text & "4.  In most cases, you will receive your Activation Code immediately.  Once you receive it, enter the Activation Code below." & vbNewLine
        Me.lblInstructions.Text = Me.lblInstructions.Text & "5.  Click the Activate button."
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        If booDisplayedReturnPolicy = False Then
        End If
        ' Set on the first click and left true after that.
        booDisplayedReturnPolicy = True

        Call GetLocalAppType()
        ' The checkbox alone picks the check; the wrong choice makes a valid code fail because the
        ' month term is added or left out.
        If Me.chkMonthlyActivation.Checked = True Then
            MonthlyActivate()
        Else
            Call Activate()
        End If

    End Sub

    Private Sub btnCopyToClipBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToClipBoard.Click

        Clipboard.Clear()
        ' Copies strCustomerCode, which may differ from the text box if the box was edited after
        ' load.
        Clipboard.SetText(strCustomerCode)

        Dim strCopyMessage As String
        strCopyMessage = "Your Customer Code has been copied into your computer's memory." + vbNewLine
        strCopyMessage = strCopyMessage + "You may now Paste it."
        MsgBox(strCopyMessage, MsgBoxStyle.Information, "")
    End Sub

    Private Sub btnWhatIsMyCustomerCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWhatIsMyCustomerCode.Click
        Call WhatIsMyCustomerCode()
    End Sub
    ''' <summary>
    ''' Shows three message boxes in a row, on load and again on each button press.
    ''' </summary>
    Private Sub WhatIsMyCustomerCode()
        MsgBox("Your Customer Code is .. " & vbNewLine & vbNewLine & strCustomerCode, MsgBoxStyle.Information, "")
        Dim strCCMessage As String
        strCCMessage = "In order to receive the correct Activation code" + vbNewLine
        strCCMessage = strCCMessage + "you must provide us with the correct Customer Code." + vbNewLine + vbNewLine
        strCCMessage = strCCMessage + "You will be unable to activate the software" + vbNewLine
        strCCMessage = strCCMessage + "if you do not send us the correct Customer Code."
        MsgBox(strCCMessage, MsgBoxStyle.Exclamation, "")
        MsgBox("Again, your Customer Code is .. " & vbNewLine & vbNewLine & strCustomerCode, MsgBoxStyle.Information, "")
    End Sub

    Private Sub txtRegInfo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRegInfo.TextChanged

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub txtCustomerCode_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerCode.LostFocus
        ' These replacements change the text that is encrypted for activation and stored as the
        ' name, so a code must be generated from the altered text.
        Me.txtCustomerCode.Text = Replace(Me.txtCustomerCode.Text, "&", "and")
        Me.txtCustomerCode.Text = Replace(Me.txtCustomerCode.Text, "'", "")
    End Sub

    Private Sub txtCustomerCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerCode.TextChanged

    End Sub

End Class
