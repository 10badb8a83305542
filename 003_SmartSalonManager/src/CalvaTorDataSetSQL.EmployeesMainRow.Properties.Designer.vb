Partial Public Class CalvaTorDataSetSQL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesMainRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoginID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.LoginIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginID' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.LoginIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SocialSecurityNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SocialSecurityNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNumber' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SocialSecurityNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.AppIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppID' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.AppIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.PINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIN' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.PINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property XChargeMerchantID() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.XChargeMerchantIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XChargeMerchantID' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.XChargeMerchantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Inactive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.InactiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirthDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.BirthDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthDate' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.BirthDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HireDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.HireDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HireDate' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.HireDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegularPay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.RegularPayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegularPay' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.RegularPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OvertimePay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.OvertimePayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvertimePay' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.OvertimePayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Salary() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SalaryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salary' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayPeriod() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.PayPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayPeriod' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.PayPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.PayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayType' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.PayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Department() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.DepartmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Department' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.DepartmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotebookSortOrderSs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.NotebookSortOrderSsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotebookSortOrderSs' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.NotebookSortOrderSsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotebookSortOrderSa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.NotebookSortOrderSaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotebookSortOrderSa' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.NotebookSortOrderSaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotebookSortOrderBa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.NotebookSortOrderBaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotebookSortOrderBa' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.NotebookSortOrderBaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotebookSortOrderFo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.NotebookSortOrderFoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotebookSortOrderFo' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.NotebookSortOrderFoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncludeInApptNotebookSs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.IncludeInApptNotebookSsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeInApptNotebookSs' in table 'EmployeesMain' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.IncludeInApptNotebookSsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncludeInApptNotebookSa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.IncludeInApptNotebookSaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeInApptNotebookSa' in table 'EmployeesMain' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.IncludeInApptNotebookSaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Upload() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.UploadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Upload' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.UploadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Uploaded() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.UploadedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uploaded' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.UploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncludeInApptNotebookSc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.IncludeInApptNotebookScColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeInApptNotebookSc' in table 'EmployeesMain' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.IncludeInApptNotebookScColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncludeInApptNotebookBa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.IncludeInApptNotebookBaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeInApptNotebookBa' in table 'EmployeesMain' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.IncludeInApptNotebookBaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncludeInApptNotebookFo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.IncludeInApptNotebookFoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeInApptNotebookFo' in table 'EmployeesMain' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.IncludeInApptNotebookFoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotebookSortOrderSc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.NotebookSortOrderScColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotebookSortOrderSc' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.NotebookSortOrderScColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SundayWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SundayWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SundayWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SundayWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SundayStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SundayStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SundayStartTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SundayStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SundayEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SundayEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SundayEndTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SundayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MondayWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.MondayWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MondayWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.MondayWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MondayStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.MondayStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MondayStartTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.MondayStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MondayEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.MondayEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MondayEndTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.MondayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TuesdayWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.TuesdayWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TuesdayWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.TuesdayWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TuesdayStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.TuesdayStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TuesdayStartTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.TuesdayStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TuesdayEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.TuesdayEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TuesdayEndTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.TuesdayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WednesdayWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.WednesdayWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WednesdayWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.WednesdayWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WednesdayStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.WednesdayStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WednesdayStartTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.WednesdayStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WednesdayEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.WednesdayEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WednesdayEndTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.WednesdayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ThursdayWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.ThursdayWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThursdayWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.ThursdayWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ThursdayStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.ThursdayStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThursdayStartTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.ThursdayStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ThursdayEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.ThursdayEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThursdayEndTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.ThursdayEndTimeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
