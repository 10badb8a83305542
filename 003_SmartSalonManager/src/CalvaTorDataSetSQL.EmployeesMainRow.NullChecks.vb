Option Strict Off
Option Explicit On


Partial Public Class CalvaTorDataSetSQL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesMainRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger treat these members as outside user code. With
        ''' Just My Code on, stepping from a caller passes over them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            ' Assigning Convert.DBNull (the same object as DBNull.Value) goes through the DataRow
            ' indexer. It raises the table's ColumnChanging and ColumnChanged events and marks an
            ' Unchanged row as Modified. It can throw if the column does not allow nulls, and it
            ' throws DeletedRowInaccessibleException on a deleted row. It changes only the
            ' in-memory row.
            Me(Me.tableEmployeesMain.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull is handed the DataColumn object itself. A column that belongs to a different
        ''' table makes it throw ArgumentException instead of returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            ' True only when the stored value is DBNull. An empty string or a string of spaces
            ' counts as a value, so a blank city reads as not null.
            Return Me.IsNull(Me.tableEmployeesMain.CityColumn)
        End Function
        
        ''' <summary>
        ''' Calling this when City already holds DBNull still runs the assignment. The table's
        ''' column change events are raised again, even though the value they report does not
        ''' differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            ' Outside an explicit BeginEdit, this one assignment is a complete edit. For a row
            ' already in the table, RowChanging and RowChanged fire at once with the Change
            ' action.
            Me(Me.tableEmployeesMain.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' On a Modified row, RejectChanges after SetStateNull brings back the State held when
        ''' changes were last accepted. This check then returns False unless that earlier value was
        ''' itself DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            ' IsNull reads the row's default version. Between BeginEdit and EndEdit it reports the
            ' proposed value, not the one last accepted. On a deleted row it throws instead of
            ' returning.
            Return Me.IsNull(Me.tableEmployeesMain.StateColumn)
        End Function
        
        ''' <summary>
        ''' On a row that was loaded and accepted, the previous State stays in the row's Original
        ''' version until AcceptChanges runs. Code that compares versions can still see what was
        ''' cleared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            ' Between BeginEdit and EndEdit this writes only the Proposed version. CancelEdit
            ' throws it away, so State keeps the value it had before the edit began.
            Me(Me.tableEmployeesMain.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A filter string of the form PostalCode IS NULL, given to a DataView or to
        ''' DataTable.Select, matches exactly the rows for which this returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostalCodeNull() As Boolean
            ' A postal code stored as an empty string is not null here, so this check alone does
            ' not show that no code was entered.
            Return Me.IsNull(Me.tableEmployeesMain.PostalCodeColumn)
        End Function
        
        ''' <summary>
        ''' A ColumnChanging handler receives Convert.DBNull as the proposed value. If the handler
        ''' throws, the exception reaches the caller and PostalCode keeps its old value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostalCodeNull()
            ' The method adds no error handling. Any exception from the indexer, whether from a
            ' constraint, an event handler or the row's state, passes straight to the caller.
            Me(Me.tableEmployeesMain.PostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Any stored value, including an empty string or zero, returns False. Only DBNull, the one
        ''' value SetCategoryNull writes, returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.CategoryColumn)
        End Function
        
        ''' <summary>
        ''' Clearing Category changes no other column of the row. The row's other values stay
        ''' exactly as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableEmployeesMain.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullAddressNull() As Boolean
            ' FullAddress is its own column. Clearing Address, City, State or PostalCode leaves
            ' FullAddress as it was, and clearing FullAddress leaves the parts. The row keeps no
            ' link between them.
            Return Me.IsNull(Me.tableEmployeesMain.FullAddressColumn)
        End Function
        
        ''' <summary>
        ''' What happens to the row's state depends on where the row stands. An Added row stays
        ''' Added and a Detached row stays Detached; only an Unchanged row moves to Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullAddressNull()
            Me(Me.tableEmployeesMain.FullAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' HomePhone and CellPhone are separate columns, each with its own null check. A row can
        ''' hold one number, both, or neither.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHomePhoneNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.HomePhoneColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the home phone leaves CellPhone and Email exactly as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHomePhoneNull()
            Me(Me.tableEmployeesMain.HomePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellPhoneNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.CellPhoneColumn)
        End Function
        
        ''' <summary>
        ''' Once AcceptChanges runs after this, DBNull also becomes the row's Original CellPhone.
        ''' RejectChanges can then no longer bring the old number back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellPhoneNull()
            Me(Me.tableEmployeesMain.CellPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull does no format check. An Email made of spaces, or text that is not an address at
        ''' all, reads as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.EmailColumn)
        End Function
        
        ''' <summary>
        ''' For an Unchanged row that belongs to a table, this makes the row appear in GetChanges
        ''' until AcceptChanges runs, even though Email is the only column that moved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableEmployeesMain.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableOnlineNull() As Boolean
            ' Clearing EnableOnline leaves every per-day online work, start and end column
            ' untouched. Those must be cleared one by one if a fully blank online setup is wanted.
            Return Me.IsNull(Me.tableEmployeesMain.EnableOnlineColumn)
        End Function
        
        ''' <summary>
        ''' RowState does not say which column changed. To learn that this ran on an accepted row,
        ''' code has to compare the Current and Original versions of EnableOnline.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableOnlineNull()
            Me(Me.tableEmployeesMain.EnableOnlineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServiceCommissionNull() As Boolean
            ' A cleared commission and a commission of zero are different states. This returns
            ' True only for the first, so code that adds up commissions must handle both.
            Return Me.IsNull(Me.tableEmployeesMain.ServiceCommissionColumn)
        End Function
        
        ''' <summary>
        ''' This writes DBNull, not zero. Reading the column afterwards through the untyped indexer
        ''' returns DBNull.Value, and a numeric conversion such as CDec throws InvalidCastException
        ''' on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServiceCommissionNull()
            Me(Me.tableEmployeesMain.ServiceCommissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductCommissionNull() As Boolean
            ' Product and service commission are separate columns. Clearing one leaves the other
            ' as it was.
            Return Me.IsNull(Me.tableEmployeesMain.ProductCommissionColumn)
        End Function
        
        ''' <summary>
        ''' Clearing both commissions raises two separate sets of row events when each call runs on
        ''' its own. Placed between BeginEdit and EndEdit, the two calls make RowChanged fire once,
        ''' at EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductCommissionNull()
            Me(Me.tableEmployeesMain.ProductCommissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only the stored ImageName value is examined. No file or image by that name is looked at.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ImageNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageNameNull()
            Me(Me.tableEmployeesMain.ImageNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasswordNull() As Boolean
            ' Clearing the password does not touch LoginID or PIN. Each login field has its own
            ' setter and its own null state.
            Return Me.IsNull(Me.tableEmployeesMain.PasswordColumn)
        End Function
        
        ''' <summary>
        ''' On an accepted row, the old password stays in memory in the Original version after this
        ''' call, and remains readable there until AcceptChanges replaces it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasswordNull()
            Me(Me.tableEmployeesMain.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoginIDNull() As Boolean
            ' A null login ID is distinct from an empty string. Only DBNull makes this return
            ' True.
            Return Me.IsNull(Me.tableEmployeesMain.LoginIDColumn)
        End Function
        
        ''' <summary>
        ''' Only the login ID reads as null afterwards. The row stays in the table and can still be
        ''' found through its other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoginIDNull()
            Me(Me.tableEmployeesMain.LoginIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull returns True. A value made of zeros, or an empty string, counts as present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSocialSecurityNumberNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SocialSecurityNumberColumn)
        End Function
        
        ''' <summary>
        ''' Nothing is written to storage here. The DBNull only goes further when other code sends
        ''' the row's changes on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSocialSecurityNumberNull()
            Me(Me.tableEmployeesMain.SocialSecurityNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The same DBNull-only rule applies to AppID, so a zero or empty AppID reads as present.
        ''' </summary>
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
            ' The PIN is cleared independently of the password and login ID. A row can hold a PIN
            ' with no password, or the reverse.
            Return Me.IsNull(Me.tableEmployeesMain.PINColumn)
        End Function
        
        ''' <summary>
        ''' Clearing PIN, Password and LoginID between BeginEdit and EndEdit lets a RowChanging
        ''' handler see all three changes together at EndEdit, rather than one at a time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPINNull()
            Me(Me.tableEmployeesMain.PINColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only the stored merchant ID is checked. A non-null value is not compared with anything
        ''' here.
        ''' </summary>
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
            ' When Inactive is null the row holds neither True nor False. Code reading the flag
            ' has to choose how to treat that third state.
            Return Me.IsNull(Me.tableEmployeesMain.InactiveColumn)
        End Function
        
        ''' <summary>
        ''' This writes DBNull, not False. A RowFilter such as Inactive = False stops matching the
        ''' row, and so does Inactive = True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInactiveNull()
            Me(Me.tableEmployeesMain.InactiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirthDateNull() As Boolean
            ' Only DBNull counts as missing. DateTime.MinValue or any other placeholder date
            ' stored in the column makes this return False.
            Return Me.IsNull(Me.tableEmployeesMain.BirthDateColumn)
        End Function
        
        ''' <summary>
        ''' Once this has run, reading BirthDate through the untyped indexer yields DBNull.Value.
        ''' CDate on that value throws InvalidCastException, so check IsBirthDateNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirthDateNull()
            Me(Me.tableEmployeesMain.BirthDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHireDateNull() As Boolean
            ' The hire date can be null while the birth date is set, and the other way round. The
            ' two are checked and cleared separately.
            Return Me.IsNull(Me.tableEmployeesMain.HireDateColumn)
        End Function
        
        ''' <summary>
        ''' A RowFilter that compares HireDate with a date is not true for a row cleared here. Such
        ''' a filter leaves the row out on both sides of the comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHireDateNull()
            Me(Me.tableEmployeesMain.HireDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegularPayNull() As Boolean
            ' Regular pay, overtime pay and salary are three independent columns. Clearing one
            ' keeps the others, so a row may hold both an hourly rate and a salary.
            Return Me.IsNull(Me.tableEmployeesMain.RegularPayColumn)
        End Function
        
        ''' <summary>
        ''' Only RegularPay is cleared. A row can be left with an overtime rate and no regular rate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegularPayNull()
            Me(Me.tableEmployeesMain.RegularPayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOvertimePayNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.OvertimePayColumn)
        End Function
        
        ''' <summary>
        ''' SetRegularPayNull and this method can be called in either order, because neither one
        ''' reads the other's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOvertimePayNull()
            Me(Me.tableEmployeesMain.OvertimePayColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A salary of zero is a stored value and makes this return False.
        ''' </summary>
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
            ' The pay period is cleared on its own. The pay amounts stay in place.
            Return Me.IsNull(Me.tableEmployeesMain.PayPeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayPeriodNull()
            Me(Me.tableEmployeesMain.PayPeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayTypeNull() As Boolean
            ' Clearing the pay type leaves RegularPay, OvertimePay, Salary and PayPeriod as they
            ' were. Nothing here keeps the amounts in step with the type.
            Return Me.IsNull(Me.tableEmployeesMain.PayTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayTypeNull()
            Me(Me.tableEmployeesMain.PayTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Status and Inactive are separate columns. A null Status tells nothing about Inactive,
        ''' and the reverse holds too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableEmployeesMain.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull returns True. A Department value that matches nothing elsewhere still reads
        ''' as not null here.
        ''' </summary>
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
            ' A null sort order is not the same as zero. Code that orders rows by this column must
            ' place null rows itself.
            Return Me.IsNull(Me.tableEmployeesMain.NotebookSortOrderSsColumn)
        End Function
        
        ''' <summary>
        ''' The other rows are not renumbered. Every other employee keeps the sort value it had, so
        ''' gaps in the order stay as they are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotebookSortOrderSsNull()
            Me(Me.tableEmployeesMain.NotebookSortOrderSsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each NotebookSortOrder column is read on its own. A null in this one says nothing about
        ''' the columns with other suffixes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotebookSortOrderSaNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.NotebookSortOrderSaColumn)
        End Function
        
        ''' <summary>
        ''' Exactly one column of this one row is cleared. No other row's sort value moves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotebookSortOrderSaNull()
            Me(Me.tableEmployeesMain.NotebookSortOrderSaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row can be null in this sort order while it holds values in the others, in any mix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotebookSortOrderBaNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.NotebookSortOrderBaColumn)
        End Function
        
        ''' <summary>
        ''' This clears the single sort column named here and leaves the row's include flags alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotebookSortOrderBaNull()
            Me(Me.tableEmployeesMain.NotebookSortOrderBaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' As with the other sort orders, only DBNull returns True, and a stored zero is a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotebookSortOrderFoNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.NotebookSortOrderFoColumn)
        End Function
        
        ''' <summary>
        ''' The Fo include flag is a separate column and keeps its value after this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotebookSortOrderFoNull()
            Me(Me.tableEmployeesMain.NotebookSortOrderFoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInApptNotebookSsNull() As Boolean
            ' A null include flag is neither True nor False. Each Include...Notebook column has
            ' its own null state.
            Return Me.IsNull(Me.tableEmployeesMain.IncludeInApptNotebookSsColumn)
        End Function
        
        ''' <summary>
        ''' DBNull is neither True nor False. A RowFilter of IncludeInApptNotebookSs = True
        ''' therefore no longer matches this row, and neither does one testing for False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInApptNotebookSsNull()
            Me(Me.tableEmployeesMain.IncludeInApptNotebookSsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This flag is checked apart from the Ss, Sc, Ba and Fo include flags.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInApptNotebookSaNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.IncludeInApptNotebookSaColumn)
        End Function
        
        ''' <summary>
        ''' Only the Sa include flag is cleared. The Sa sort order keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInApptNotebookSaNull()
            Me(Me.tableEmployeesMain.IncludeInApptNotebookSaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadNull() As Boolean
            ' Upload and Uploaded are separate columns. Clearing one does not clear or reset the
            ' other.
            Return Me.IsNull(Me.tableEmployeesMain.UploadColumn)
        End Function
        
        ''' <summary>
        ''' The old Upload value is not read first. The row is marked changed whatever Upload held
        ''' before.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadNull()
            Me(Me.tableEmployeesMain.UploadColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row can hold a value in Upload while Uploaded is null, because each column has its own
        ''' null state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUploadedNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.UploadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUploadedNull()
            Me(Me.tableEmployeesMain.UploadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IncludeInApptNotebookSc and NotebookSortOrderSc are separate columns. Either can be null
        ''' while the other holds a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInApptNotebookScNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.IncludeInApptNotebookScColumn)
        End Function
        
        ''' <summary>
        ''' Clearing this flag leaves every other include flag and every sort order exactly as it
        ''' was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInApptNotebookScNull()
            Me(Me.tableEmployeesMain.IncludeInApptNotebookScColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull. A stored False is a value, so it returns False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInApptNotebookBaNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.IncludeInApptNotebookBaColumn)
        End Function
        
        ''' <summary>
        ''' This one assignment raises ColumnChanging and ColumnChanged for the Ba include column
        ''' only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInApptNotebookBaNull()
            Me(Me.tableEmployeesMain.IncludeInApptNotebookBaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Fo include flag and the Fo sort order are checked separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeInApptNotebookFoNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.IncludeInApptNotebookFoColumn)
        End Function
        
        ''' <summary>
        ''' This clears the Fo include flag and writes nothing else.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeInApptNotebookFoNull()
            Me(Me.tableEmployeesMain.IncludeInApptNotebookFoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotebookSortOrderScNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.NotebookSortOrderScColumn)
        End Function
        
        ''' <summary>
        ''' The Sc sort order is cleared alone. The Sc include flag stays as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotebookSortOrderScNull()
            Me(Me.tableEmployeesMain.NotebookSortOrderScColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayWorkNull() As Boolean
            ' Each weekday has three columns: work, start time and end time. Clearing the work
            ' column leaves that day's start and end times in place.
            Return Me.IsNull(Me.tableEmployeesMain.SundayWorkColumn)
        End Function
        
        ''' <summary>
        ''' A DataView filtered on SundayWork = True drops a row cleared here, even though that
        ''' day's start and end times still hold values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayWorkNull()
            Me(Me.tableEmployeesMain.SundayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayStartTimeNull() As Boolean
            ' Start and end times can be null independently, so a row may hold a start time with
            ' no end time for the same day.
            Return Me.IsNull(Me.tableEmployeesMain.SundayStartTimeColumn)
        End Function
        
        ''' <summary>
        ''' Only the start time is cleared, so IsSundayEndTimeNull may still return False
        ''' afterwards. Any span worked out from the two times needs both checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayStartTimeNull()
            Me(Me.tableEmployeesMain.SundayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A midnight time stored in the column counts as a value, not as a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SundayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayEndTimeNull()
            Me(Me.tableEmployeesMain.SundayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Monday uses the same three columns as Sunday, namely work, start time and end time. Each
        ''' has its own check and its own setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayWorkColumn)
        End Function
        
        ''' <summary>
        ''' Clearing MondayWork leaves MondayStartTime and MondayEndTime with the values they held.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayWorkNull()
            Me(Me.tableEmployeesMain.MondayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A zero or midnight start time returns False. Only DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayStartTimeColumn)
        End Function
        
        ''' <summary>
        ''' This clears only the Monday start, so a Monday end time can remain on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayStartTimeNull()
            Me(Me.tableEmployeesMain.MondayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checking the end time says nothing about whether MondayWork or MondayStartTime hold
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayEndTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayEndTimeNull()
            Me(Me.tableEmployeesMain.MondayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when TuesdayWork holds DBNull. A stored False is a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayWorkColumn)
        End Function
        
        ''' <summary>
        ''' Tuesday's start and end times are left in place by this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayWorkNull()
            Me(Me.tableEmployeesMain.TuesdayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tuesday's start time has its own null state, separate from its end time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayStartTimeColumn)
        End Function
        
        ''' <summary>
        ''' On an accepted row, the cleared Tuesday start time stays readable in the Original
        ''' version until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayStartTimeNull()
            Me(Me.tableEmployeesMain.TuesdayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayEndTimeColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the end time alone can leave a Tuesday with a start time and no end.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuesdayEndTimeNull()
            Me(Me.tableEmployeesMain.TuesdayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Wednesday's work column is checked apart from its times and from its online columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayWorkColumn)
        End Function
        
        ''' <summary>
        ''' The Wednesday start and end times keep their values when this runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayWorkNull()
            Me(Me.tableEmployeesMain.WednesdayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayStartTimeColumn)
        End Function
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit, this change and the other Wednesday changes reach
        ''' RowChanged once, at EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayStartTimeNull()
            Me(Me.tableEmployeesMain.WednesdayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWednesdayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.WednesdayEndTimeColumn)
        End Function
        
        ''' <summary>
        ''' Wednesday's start time stays as it was, so the two times can end up disagreeing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWednesdayEndTimeNull()
            Me(Me.tableEmployeesMain.WednesdayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Thursday follows the same rule: only DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayWorkColumn)
        End Function
        
        ''' <summary>
        ''' Clearing Thursday's work column does not clear either of Thursday's times.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayWorkNull()
            Me(Me.tableEmployeesMain.ThursdayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayStartTimeColumn)
        End Function
        
        ''' <summary>
        ''' Thursday's start time is cleared on its own, and its end time is kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayStartTimeNull()
            Me(Me.tableEmployeesMain.ThursdayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsThursdayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.ThursdayEndTimeColumn)
        End Function
        
        ''' <summary>
        ''' Thursday's end time is cleared without touching the start time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetThursdayEndTimeNull()
            Me(Me.tableEmployeesMain.ThursdayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Friday's work column has its own null state, apart from Friday's online work column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayWorkColumn)
        End Function
        
        ''' <summary>
        ''' Friday's start and end times are left as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayWorkNull()
            Me(Me.tableEmployeesMain.FridayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayStartTimeColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the Friday start leaves a Friday end time that may still hold a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayStartTimeNull()
            Me(Me.tableEmployeesMain.FridayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFridayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.FridayEndTimeColumn)
        End Function
        
        ''' <summary>
        ''' Only Friday's end time becomes DBNull here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFridayEndTimeNull()
            Me(Me.tableEmployeesMain.FridayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Saturday's work column is checked alone, apart from Saturday's times.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturdayWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SaturdayWorkColumn)
        End Function
        
        ''' <summary>
        ''' The Saturday start and end times keep their values after this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturdayWorkNull()
            Me(Me.tableEmployeesMain.SaturdayWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturdayStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SaturdayStartTimeColumn)
        End Function
        
        ''' <summary>
        ''' Saturday's start is cleared on its own, without touching its end time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturdayStartTimeNull()
            Me(Me.tableEmployeesMain.SaturdayStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturdayEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SaturdayEndTimeColumn)
        End Function
        
        ''' <summary>
        ''' After this, Saturday's end time reads as null while its start time may not.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturdayEndTimeNull()
            Me(Me.tableEmployeesMain.SaturdayEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayOnlineWorkNull() As Boolean
            ' The online columns for each day are separate from the in-salon ones of the same
            ' name. Clearing SundayWork does not clear SundayOnlineWork, and the reverse holds
            ' too.
            Return Me.IsNull(Me.tableEmployeesMain.SundayOnlineWorkColumn)
        End Function
        
        ''' <summary>
        ''' Only Sunday's online work flag is cleared. The online columns for Monday to Saturday
        ''' keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayOnlineWorkNull()
            Me(Me.tableEmployeesMain.SundayOnlineWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayOnlineStartTimeNull() As Boolean
            ' The online start time is checked on its own. A null here says nothing about
            ' SundayStartTime.
            Return Me.IsNull(Me.tableEmployeesMain.SundayOnlineStartTimeColumn)
        End Function
        
        ''' <summary>
        ''' The matching online end time is left in place. Clearing it takes a separate call to
        ''' SetSundayOnlineEndTimeNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayOnlineStartTimeNull()
            Me(Me.tableEmployeesMain.SundayOnlineStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Sunday's online end time is checked separately from its online start time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSundayOnlineEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.SundayOnlineEndTimeColumn)
        End Function
        
        ''' <summary>
        ''' This clears the Sunday online end time only. SundayEndTime keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSundayOnlineEndTimeNull()
            Me(Me.tableEmployeesMain.SundayOnlineEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Monday's online work flag is checked apart from MondayWork and from the Monday online
        ''' times.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayOnlineWorkNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayOnlineWorkColumn)
        End Function
        
        ''' <summary>
        ''' The Monday online start and end times keep their values when the flag is cleared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayOnlineWorkNull()
            Me(Me.tableEmployeesMain.MondayOnlineWorkColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull. A midnight online start time counts as a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayOnlineStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayOnlineStartTimeColumn)
        End Function
        
        ''' <summary>
        ''' The Monday online start is cleared alone, so an online end time may remain.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayOnlineStartTimeNull()
            Me(Me.tableEmployeesMain.MondayOnlineStartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Monday's online end time has its own null state, apart from its online start.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMondayOnlineEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableEmployeesMain.MondayOnlineEndTimeColumn)
        End Function
        
        ''' <summary>
        ''' Only Monday's online end time becomes DBNull. The online work flag stays as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMondayOnlineEndTimeNull()
            Me(Me.tableEmployeesMain.MondayOnlineEndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like every Is...Null member, this returns True only for DBNull. A stored False is a
        ''' value, not a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuesdayOnlineWorkNull() As Boolean
            ' TuesdayOnlineWork is checked apart from TuesdayWork and apart from the Tuesday
            ' online start and end columns.
            Return Me.IsNull(Me.tableEmployeesMain.TuesdayOnlineWorkColumn)
        End Function
        
    End Class
    
End Class
