Option Strict Off
Option Explicit On

Partial Public Class CalvaTorDataSet3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesMainRow
        Inherits Global.System.Data.DataRow
        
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
        Public Property RegularPay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.RegularPayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegularPay' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.RegularPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OvertimePay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.OvertimePayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvertimePay' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.OvertimePayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Salary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SalaryColumn),Decimal)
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
        Public Property NotebookSortOrderSs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.NotebookSortOrderSsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotebookSortOrderSs' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.NotebookSortOrderSsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotebookSortOrderSa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.NotebookSortOrderSaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotebookSortOrderSa' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.NotebookSortOrderSaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotebookSortOrderBa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.NotebookSortOrderBaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotebookSortOrderBa' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.NotebookSortOrderBaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotebookSortOrderFo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.NotebookSortOrderFoColumn),Decimal)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeInApptNotebookSs' in table 'EmployeesMain' is DBNull" & _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeInApptNotebookSa' in table 'EmployeesMain' is DBNull" & _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeInApptNotebookSc' in table 'EmployeesMain' is DBNull" & _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeInApptNotebookBa' in table 'EmployeesMain' is DBNull" & _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeInApptNotebookFo' in table 'EmployeesMain' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.IncludeInApptNotebookFoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NotebookSortOrderSc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.NotebookSortOrderScColumn),Decimal)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FridayWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.FridayWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FridayWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.FridayWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FridayStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.FridayStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FridayStartTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.FridayStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FridayEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.FridayEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FridayEndTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.FridayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaturdayWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SaturdayWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaturdayWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SaturdayWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaturdayStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SaturdayStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaturdayStartTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SaturdayStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaturdayEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SaturdayEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaturdayEndTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SaturdayEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SundayOnlineWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SundayOnlineWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SundayOnlineWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SundayOnlineWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SundayOnlineStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SundayOnlineStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SundayOnlineStartTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SundayOnlineStartTimeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
