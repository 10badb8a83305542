Partial Public Class CalvaTorDataSet3
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EmployeesMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoginIDNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.LoginIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoginIDNull()
            Me(Me.tableEmployeesMain.LoginIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSocialSecurityNumberNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SocialSecurityNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSocialSecurityNumberNull()
            Me(Me.tableEmployeesMain.SocialSecurityNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppIDNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.AppIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppIDNull()
            Me(Me.tableEmployeesMain.AppIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPINNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.PINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPINNull()
            Me(Me.tableEmployeesMain.PINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsXChargeMerchantIDNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.XChargeMerchantIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetXChargeMerchantIDNull()
            Me(Me.tableEmployeesMain.XChargeMerchantIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInactiveNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.InactiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInactiveNull()
            Me(Me.tableEmployeesMain.InactiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirthDateNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.BirthDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirthDateNull()
            Me(Me.tableEmployeesMain.BirthDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHireDateNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.HireDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHireDateNull()
            Me(Me.tableEmployeesMain.HireDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegularPayNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.RegularPayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegularPayNull()
            Me(Me.tableEmployeesMain.RegularPayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOvertimePayNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.OvertimePayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOvertimePayNull()
            Me(Me.tableEmployeesMain.OvertimePayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalaryNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SalaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalaryNull()
            Me(Me.tableEmployeesMain.SalaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayPeriodNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.PayPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayPeriodNull()
            Me(Me.tableEmployeesMain.PayPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayTypeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.PayTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayTypeNull()
            Me(Me.tableEmployeesMain.PayTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableEmployeesMain.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.DepartmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentNull()
            Me(Me.tableEmployeesMain.DepartmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotebookSortOrderSsNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.NotebookSortOrderSsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotebookSortOrderSsNull()
            Me(Me.tableEmployeesMain.NotebookSortOrderSsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotebookSortOrderSaNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.NotebookSortOrderSaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotebookSortOrderSaNull()
            Me(Me.tableEmployeesMain.NotebookSortOrderSaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotebookSortOrderBaNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.NotebookSortOrderBaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotebookSortOrderBaNull()
            Me(Me.tableEmployeesMain.NotebookSortOrderBaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotebookSortOrderFoNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.NotebookSortOrderFoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotebookSortOrderFoNull()
            Me(Me.tableEmployeesMain.NotebookSortOrderFoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInApptNotebookSsNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.IncludeInApptNotebookSsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInApptNotebookSsNull()
            Me(Me.tableEmployeesMain.IncludeInApptNotebookSsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInApptNotebookSaNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.IncludeInApptNotebookSaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInApptNotebookSaNull()
            Me(Me.tableEmployeesMain.IncludeInApptNotebookSaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.UploadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadNull()
            Me(Me.tableEmployeesMain.UploadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadedNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.UploadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadedNull()
            Me(Me.tableEmployeesMain.UploadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInApptNotebookScNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.IncludeInApptNotebookScColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInApptNotebookScNull()
            Me(Me.tableEmployeesMain.IncludeInApptNotebookScColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInApptNotebookBaNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.IncludeInApptNotebookBaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInApptNotebookBaNull()
            Me(Me.tableEmployeesMain.IncludeInApptNotebookBaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInApptNotebookFoNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.IncludeInApptNotebookFoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInApptNotebookFoNull()
            Me(Me.tableEmployeesMain.IncludeInApptNotebookFoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotebookSortOrderScNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.NotebookSortOrderScColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotebookSortOrderScNull()
            Me(Me.tableEmployeesMain.NotebookSortOrderScColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SundayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayWorkNull()
            Me(Me.tableEmployeesMain.SundayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SundayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayStartTimeNull()
            Me(Me.tableEmployeesMain.SundayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SundayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayEndTimeNull()
            Me(Me.tableEmployeesMain.SundayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayWorkNull()
            Me(Me.tableEmployeesMain.MondayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayStartTimeNull()
            Me(Me.tableEmployeesMain.MondayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayEndTimeNull()
            Me(Me.tableEmployeesMain.MondayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayWorkNull()
            Me(Me.tableEmployeesMain.TuesdayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayStartTimeNull()
            Me(Me.tableEmployeesMain.TuesdayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayEndTimeNull()
            Me(Me.tableEmployeesMain.TuesdayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayWorkNull()
            Me(Me.tableEmployeesMain.WednesdayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayStartTimeNull()
            Me(Me.tableEmployeesMain.WednesdayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayEndTimeNull()
            Me(Me.tableEmployeesMain.WednesdayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayWorkNull()
            Me(Me.tableEmployeesMain.ThursdayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayStartTimeNull()
            Me(Me.tableEmployeesMain.ThursdayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayEndTimeNull()
            Me(Me.tableEmployeesMain.ThursdayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayWorkNull()
            Me(Me.tableEmployeesMain.FridayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayStartTimeNull()
            Me(Me.tableEmployeesMain.FridayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayEndTimeNull()
            Me(Me.tableEmployeesMain.FridayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturdayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SaturdayWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturdayWorkNull()
            Me(Me.tableEmployeesMain.SaturdayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturdayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SaturdayStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturdayStartTimeNull()
            Me(Me.tableEmployeesMain.SaturdayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturdayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SaturdayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturdayEndTimeNull()
            Me(Me.tableEmployeesMain.SaturdayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayOnlineWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SundayOnlineWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayOnlineWorkNull()
            Me(Me.tableEmployeesMain.SundayOnlineWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayOnlineStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SundayOnlineStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayOnlineStartTimeNull()
            Me(Me.tableEmployeesMain.SundayOnlineStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayOnlineEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SundayOnlineEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayOnlineEndTimeNull()
            Me(Me.tableEmployeesMain.SundayOnlineEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayOnlineWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayOnlineWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayOnlineWorkNull()
            Me(Me.tableEmployeesMain.MondayOnlineWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayOnlineStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayOnlineStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayOnlineStartTimeNull()
            Me(Me.tableEmployeesMain.MondayOnlineStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayOnlineEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayOnlineEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayOnlineEndTimeNull()
            Me(Me.tableEmployeesMain.MondayOnlineEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayOnlineWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayOnlineWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayOnlineWorkNull()
            Me(Me.tableEmployeesMain.TuesdayOnlineWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayOnlineStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayOnlineStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayOnlineStartTimeNull()
            Me(Me.tableEmployeesMain.TuesdayOnlineStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayOnlineEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayOnlineEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayOnlineEndTimeNull()
            Me(Me.tableEmployeesMain.TuesdayOnlineEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayOnlineWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayOnlineWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayOnlineWorkNull()
            Me(Me.tableEmployeesMain.WednesdayOnlineWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayOnlineStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayOnlineStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayOnlineStartTimeNull()
            Me(Me.tableEmployeesMain.WednesdayOnlineStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayOnlineEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayOnlineEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayOnlineEndTimeNull()
            Me(Me.tableEmployeesMain.WednesdayOnlineEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayOnlineWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayOnlineWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayOnlineWorkNull()
            Me(Me.tableEmployeesMain.ThursdayOnlineWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayOnlineStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayOnlineStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayOnlineStartTimeNull()
            Me(Me.tableEmployeesMain.ThursdayOnlineStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayOnlineEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayOnlineEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayOnlineEndTimeNull()
            Me(Me.tableEmployeesMain.ThursdayOnlineEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayOnlineWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayOnlineWorkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayOnlineWorkNull()
            Me(Me.tableEmployeesMain.FridayOnlineWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayOnlineStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayOnlineStartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayOnlineStartTimeNull()
            Me(Me.tableEmployeesMain.FridayOnlineStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayOnlineEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayOnlineEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayOnlineEndTimeNull()
            Me(Me.tableEmployeesMain.FridayOnlineEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
