Partial Public Class CalvaTorDataSetSQL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesMainRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SundayOnlineEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SundayOnlineEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SundayOnlineEndTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SundayOnlineEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MondayOnlineWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.MondayOnlineWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MondayOnlineWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.MondayOnlineWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MondayOnlineStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.MondayOnlineStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MondayOnlineStartTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.MondayOnlineStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MondayOnlineEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.MondayOnlineEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MondayOnlineEndTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.MondayOnlineEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TuesdayOnlineWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.TuesdayOnlineWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TuesdayOnlineWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.TuesdayOnlineWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TuesdayOnlineStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.TuesdayOnlineStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TuesdayOnlineStartTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.TuesdayOnlineStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TuesdayOnlineEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.TuesdayOnlineEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TuesdayOnlineEndTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.TuesdayOnlineEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WednesdayOnlineWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.WednesdayOnlineWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WednesdayOnlineWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.WednesdayOnlineWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WednesdayOnlineStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.WednesdayOnlineStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WednesdayOnlineStartTime' in table 'EmployeesMain' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.WednesdayOnlineStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WednesdayOnlineEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.WednesdayOnlineEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WednesdayOnlineEndTime' in table 'EmployeesMain' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.WednesdayOnlineEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ThursdayOnlineWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.ThursdayOnlineWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThursdayOnlineWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.ThursdayOnlineWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ThursdayOnlineStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.ThursdayOnlineStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThursdayOnlineStartTime' in table 'EmployeesMain' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.ThursdayOnlineStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ThursdayOnlineEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.ThursdayOnlineEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThursdayOnlineEndTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.ThursdayOnlineEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FridayOnlineWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.FridayOnlineWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FridayOnlineWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.FridayOnlineWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FridayOnlineStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.FridayOnlineStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FridayOnlineStartTime' in table 'EmployeesMain' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.FridayOnlineStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FridayOnlineEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.FridayOnlineEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FridayOnlineEndTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.FridayOnlineEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaturdayOnlineWork() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SaturdayOnlineWorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaturdayOnlineWork' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SaturdayOnlineWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaturdayOnlineStartTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SaturdayOnlineStartTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaturdayOnlineStartTime' in table 'EmployeesMain' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SaturdayOnlineStartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaturdayOnlineEndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.SaturdayOnlineEndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaturdayOnlineEndTime' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.SaturdayOnlineEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.JobTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobTitle' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.JobTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VehicleOperator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.VehicleOperatorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleOperator' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.VehicleOperatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LicenseNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.LicenseNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicenseNumber' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.LicenseNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OperatorClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.OperatorClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OperatorClass' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.OperatorClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LicenseRenewalDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.LicenseRenewalDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicenseRenewalDate' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.LicenseRenewalDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmergencyContact1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.EmergencyContact1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyContact1Name' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.EmergencyContact1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmergencyContact1Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.EmergencyContact1PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyContact1Phone' in table 'EmployeesMain' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.EmergencyContact1PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmergencyContact2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.EmergencyContact2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyContact2Name' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.EmergencyContact2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmergencyContact2Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.EmergencyContact2PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyContact2Phone' in table 'EmployeesMain' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.EmergencyContact2PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TerminationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.TerminationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminationDate' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.TerminationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastReviewDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmployeesMain.LastReviewDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastReviewDate' in table 'EmployeesMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployeesMain.LastReviewDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnlineCustIDNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.OnlineCustIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnlineCustIDNull()
            Me(Me.tableEmployeesMain.OnlineCustIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstNameNull()
            Me(Me.tableEmployeesMain.FirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMiddleInitialNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MiddleInitialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMiddleInitialNull()
            Me(Me.tableEmployeesMain.MiddleInitialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.LastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastNameNull()
            Me(Me.tableEmployeesMain.LastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNameNull()
            Me(Me.tableEmployeesMain.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.AddressColumn)
        End Function
        
    End Class
    
End Class
