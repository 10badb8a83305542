' Gives typed access to single rows of two report tables held by the ReportViewerSqlCE DataSet:
' one row class for payment receipt lines and one for gift certificate records. Each property
' reads or writes one column through the DataRow indexer, using a DataColumn object taken from the
' row's typed table field, so no column is found by name at run time. Most getters turn the failed
' cast that a DBNull cell causes into a StrongTypingException naming the column, and paired
' IsXxxNull and SetXxxNull methods test for and store DBNull. Code reading a column that may be
' empty should call its IsXxxNull method before the getter. The gift certificate row caches its
' typed table in its constructor, and every accessor on it depends on that field.
Option Strict Off
Option Explicit On

Partial Public Class ReportViewerSqlCE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptPaymentReceiptRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Qty reads and writes the Qty cell of this row. Indexing with the DataColumn object skips
        ''' a name lookup on each access. A stored 2.5 comes back as 2.5D; a DBNull cell cannot
        ''' become a Decimal, so CType throws and the Catch below rewraps the error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qty() As Decimal
            Get
                ' The Try is there so an empty cell surfaces as a StrongTypingException that names
                ' the column and table, not as a bare cast error. Code that expects empty
                ' quantities should check IsQtyNull first and skip the getter.
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.QtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so its
                    ' message and stack trace stay reachable through InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed and given to the DataRow indexer, which checks it against
                ' the column's DataType, raises ColumnChanging and ColumnChanged on the table, and
                ' throws if the row has been deleted. A Decimal cannot hold DBNull, so emptying
                ' the cell needs SetQtyNull.
                Me(Me.tablerptPaymentReceipt.QtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ItemCode follows the same pattern for a String column. An empty cell is never returned
        ''' as Nothing: converting DBNull to String throws, so the getter raises
        ''' StrongTypingException and IsItemCodeNull is the way to test for absence.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.ItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' This message is only built once the cast has already failed, so a read that
                    ' succeeds pays no cost for the Try block.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemCode' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer marks the row as Modified if it was Unchanged, so
                ' the change appears in GetChanges and in later updates of the table.
                Me(Me.tablerptPaymentReceipt.ItemCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ItemName wraps its column with the same read and write rules as ItemCode; pair it with
        ''' IsItemNameNull and SetItemNameNull when the value may be absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.ItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemName' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes go straight into the row's current version; if BeginEdit was called, the
                ' value stays proposed until EndEdit or is dropped by CancelEdit.
                Me(Me.tablerptPaymentReceipt.ItemNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SinglePrice is a Decimal column read the same way as Qty. Decimal keeps exact base-ten
        ''' fractions, so a stored 19.99 reads back as 19.99D with no binary rounding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SinglePrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.SinglePriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SinglePrice' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                ' To blank the price, call SetSinglePriceNull; this setter only accepts a real
                ' Decimal value.
                Me(Me.tablerptPaymentReceipt.SinglePriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalPrice is read and written independently of Qty and SinglePrice; nothing in this row
        ''' computes it from them, so whatever code fills the row has to set it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.TotalPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPrice' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing a new total raises the table's column change events like any other
                ' column, so handlers see each write.
                Me(Me.tablerptPaymentReceipt.TotalPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Notes holds free text; the getter throws on an empty cell, so reports that allow blank
        ''' notes should test IsNotesNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting Notes replaces the whole cell value; to clear it back to DBNull, use
                ' SetNotesNull.
                Me(Me.tablerptPaymentReceipt.NotesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OrderType is a plain String column with the same DBNull handling as the other text
        ''' properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderType() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.OrderTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderType' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.OrderTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Logo1 is typed as String, so whatever the column stores is returned as text through
        ''' CType; an empty cell raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.Logo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.Logo1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Logo2 mirrors Logo1 on its own column; the two cells are tested and cleared separately
        ''' through IsLogo2Null and SetLogo2Null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo2() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.Logo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo2' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.Logo2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EmployeeName follows the same read, write and DBNull rules as the other String
        ''' properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.EmployeeNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AdditionalPaymentReceiptField1 is a free String column; its message text below is only
        ''' split across two lines, and the joined text reads the same as the other messages.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdditionalPaymentReceiptField1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.AdditionalPaymentReceiptField1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The & joins the two halves into one message at run time; the line break
                    ' inside the expression has no effect on the text.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalPaymentReceiptField1' in table 'rptPaymentReceipt'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.AdditionalPaymentReceiptField1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AdditionalPaymentReceiptField2 works exactly like field 1 but on its own column, so each
        ''' can be empty or set independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdditionalPaymentReceiptField2() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.AdditionalPaymentReceiptField2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalPaymentReceiptField2' in table 'rptPaymentReceipt'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.AdditionalPaymentReceiptField2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DatePrintedText is a String column distinct from the DatePrinted column tested further
        ''' down; clearing one leaves the other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatePrintedText() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptPaymentReceipt.DatePrintedTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatePrintedText' in table 'rptPaymentReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptPaymentReceipt.DatePrintedTextColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsDatePrintedNull tests the DatePrinted column, not DatePrintedText. DataRow.IsNull
        ''' returns True when the cell holds DBNull, so a row where only DatePrintedText was filled
        ''' still answers True here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatePrintedNull() As Boolean
            ' IsNull with a DataColumn reads the current version of the row, so a value just
            ' written through an indexer is already seen.
            Return Me.IsNull(Me.tablerptPaymentReceipt.DatePrintedColumn)
        End Function
        
        ''' <summary>
        ''' SetDatePrintedNull writes Convert.DBNull, which is DBNull.Value; after it,
        ''' IsDatePrintedNull returns True until a new value is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatePrintedNull()
            ' This write goes through the same indexer as the property setters, so it also fires
            ' column change events and marks the row Modified.
            Me(Me.tablerptPaymentReceipt.DatePrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsBusinessNameNull lets callers test the BusinessName cell of a receipt row before
        ''' reading it, avoiding the StrongTypingException a getter would raise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.BusinessNameColumn)
        End Function
        
        ''' <summary>
        ''' Setting the business name to DBNull is allowed only if the column accepts nulls;
        ''' otherwise the indexer throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNameNull()
            Me(Me.tablerptPaymentReceipt.BusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessStreetNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.BusinessStreetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessStreetNull()
            Me(Me.tablerptPaymentReceipt.BusinessStreetColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The city, state and postal code share one column, so this test and the matching setter
        ''' treat them as one value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessCityStatePostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.BusinessCityStatePostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessCityStatePostalCodeNull()
            Me(Me.tablerptPaymentReceipt.BusinessCityStatePostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' BusinessPhoneFax is likewise one column, tested and cleared as a unit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessPhoneFaxNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.BusinessPhoneFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessPhoneFaxNull()
            Me(Me.tablerptPaymentReceipt.BusinessPhoneFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessEmailAddressNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.BusinessEmailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessEmailAddressNull()
            Me(Me.tablerptPaymentReceipt.BusinessEmailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessWebsiteNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.BusinessWebsiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessWebsiteNull()
            Me(Me.tablerptPaymentReceipt.BusinessWebsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsCustomerNameNull checks the customer name on a receipt row; the gift certificate row
        ''' has its own CustomerName column in another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tablerptPaymentReceipt.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerStreetNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.CustomerStreetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerStreetNull()
            Me(Me.tablerptPaymentReceipt.CustomerStreetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerCityStatePostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.CustomerCityStatePostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerCityStatePostalCodeNull()
            Me(Me.tablerptPaymentReceipt.CustomerCityStatePostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerEmailNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.CustomerEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerEmailNull()
            Me(Me.tablerptPaymentReceipt.CustomerEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The TTL columns are tested and cleared one by one; emptying TTLProducts has no effect on
        ''' TTlServices, TTLTax1, TTLTax2 or TTLTTL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTTLProductsNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.TTLProductsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTTLProductsNull()
            Me(Me.tablerptPaymentReceipt.TTLProductsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The lower-case l in TTlServices is kept as it stands. Visual Basic names are
        ''' case-insensitive, so a call written as IsTTLServicesNull binds to this same method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTTlServicesNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.TTlServicesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTTlServicesNull()
            Me(Me.tablerptPaymentReceipt.TTlServicesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTTLTax1Null() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.TTLTax1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTTLTax1Null()
            Me(Me.tablerptPaymentReceipt.TTLTax1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTTLTax2Null() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.TTLTax2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTTLTax2Null()
            Me(Me.tablerptPaymentReceipt.TTLTax2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsTTLTTLNull tests its own column; nothing here keeps it in step with the other TTL
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTTLTTLNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.TTLTTLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTTLTTLNull()
            Me(Me.tablerptPaymentReceipt.TTLTTLColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsPaidTextNull and SetPaidTextNull work on a text column the same way as the business
        ''' and customer fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaidTextNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.PaidTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaidTextNull()
            Me(Me.tablerptPaymentReceipt.PaidTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tax1Name and Tax2Name are separate columns, each tested and cleared on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax1NameNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.Tax1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax1NameNull()
            Me(Me.tablerptPaymentReceipt.Tax1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax2NameNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.Tax2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax2NameNull()
            Me(Me.tablerptPaymentReceipt.Tax2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFooterNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.FooterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFooterNull()
            Me(Me.tablerptPaymentReceipt.FooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsOrderNumberNull lets callers skip the order number when the cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderNumberNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.OrderNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderNumberNull()
            Me(Me.tablerptPaymentReceipt.OrderNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsQtyNull is the guard for the Qty getter: when it returns True, reading Qty would throw
        ''' StrongTypingException, so check here first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.QtyColumn)
        End Function
        
        ''' <summary>
        ''' SetQtyNull is the only way shown to empty the quantity, because the Qty setter takes a
        ''' Decimal, which cannot hold DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyNull()
            Me(Me.tablerptPaymentReceipt.QtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsItemCodeNull guards the ItemCode getter in the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemCodeNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.ItemCodeColumn)
        End Function
        
        ''' <summary>
        ''' After SetItemCodeNull, IsItemCodeNull returns True and reading ItemCode throws until a
        ''' new string is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemCodeNull()
            Me(Me.tablerptPaymentReceipt.ItemCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNameNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.ItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNameNull()
            Me(Me.tablerptPaymentReceipt.ItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsSinglePriceNull and IsTotalPriceNull guard the two Decimal price getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSinglePriceNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.SinglePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSinglePriceNull()
            Me(Me.tablerptPaymentReceipt.SinglePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalPriceNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.TotalPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalPriceNull()
            Me(Me.tablerptPaymentReceipt.TotalPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tablerptPaymentReceipt.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderTypeNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.OrderTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderTypeNull()
            Me(Me.tablerptPaymentReceipt.OrderTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsLogo1Null and IsLogo2Null let a report check for each logo before reading its text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo1Null()
            Me(Me.tablerptPaymentReceipt.Logo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo2Null() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.Logo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo2Null()
            Me(Me.tablerptPaymentReceipt.Logo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployeeNameNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.EmployeeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployeeNameNull()
            Me(Me.tablerptPaymentReceipt.EmployeeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The two additional fields each have their own test and clear methods, so one can be
        ''' blank while the other is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdditionalPaymentReceiptField1Null() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.AdditionalPaymentReceiptField1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdditionalPaymentReceiptField1Null()
            Me(Me.tablerptPaymentReceipt.AdditionalPaymentReceiptField1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdditionalPaymentReceiptField2Null() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.AdditionalPaymentReceiptField2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdditionalPaymentReceiptField2Null()
            Me(Me.tablerptPaymentReceipt.AdditionalPaymentReceiptField2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsDatePrintedTextNull guards the DatePrintedText getter; it does not look at the
        ''' DatePrinted column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatePrintedTextNull() As Boolean
            Return Me.IsNull(Me.tablerptPaymentReceipt.DatePrintedTextColumn)
        End Function
        
        ''' <summary>
        ''' SetDatePrintedTextNull clears only DatePrintedText; DatePrinted keeps its value until
        ''' SetDatePrintedNull is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatePrintedTextNull()
            Me(Me.tablerptPaymentReceipt.DatePrintedTextColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class rptGiftCertificatesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows are created through the table's DataRowBuilder, not by callers, so this constructor
        ''' is Friend. Every property of the class reads columns through the cached table field set
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table; Me.Table is only available after
            ' this call, so it has to come first.
            MyBase.New(rb)
            ' The row's table is cast once and kept, so each property reaches its DataColumn
            ' through a field rather than a cast on every access. If the row belongs to a table of
            ' another type, this cast throws InvalidCastException.
            Me.tablerptGiftCertificates = CType(Me.Table,rptGiftCertificatesDataTable)
        End Sub
        
        ''' <summary>
        ''' ID is the only property in this class without a Try/Catch. On a DBNull cell the
        ''' InvalidCastException from CType escapes as is, so code catching StrongTypingException
        ''' for the other columns will not catch it here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                ' With Option Strict Off, CType on the boxed value also converts other numeric
                ' values, so a stored 42 of a wider type still comes back as the Integer 42 while
                ' it fits.
                Return CType(Me(Me.tablerptGiftCertificates.IDColumn),Integer)
            End Get
            Set
                ' The Integer is boxed and checked against the column type by the indexer, which
                ' also enforces any unique or primary key constraint on the column.
                Me(Me.tablerptGiftCertificates.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BusinessName on a gift certificate row reads this table's own column, separate from the
        ''' receipt table; a DBNull cell raises StrongTypingException naming rptGiftCertificates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'rptGiftCertificates' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes to this table go through rptGiftCertificates columns, so receipt rows are
                ' never touched.
                Me(Me.tablerptGiftCertificates.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.BusinessStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessStreet' in table 'rptGiftCertificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.BusinessStreetColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The city, state and postal code are stored in one column here too, read and written as a
        ''' single string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessCityStatePostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.BusinessCityStatePostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is joined from two parts with &, giving the same text pattern as
                    ' the other messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessCityStatePostalCode' in table 'rptGiftCertificates' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.BusinessCityStatePostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessPhoneFax() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.BusinessPhoneFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessPhoneFax' in table 'rptGiftCertificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.BusinessPhoneFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessEmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.BusinessEmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessEmailAddress' in table 'rptGiftCertificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.BusinessEmailAddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BusinessWebsite is a String column read with the same DBNull rule as the other business
        ''' fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessWebsite() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.BusinessWebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessWebsite' in table 'rptGiftCertificates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptGiftCertificates.BusinessWebsiteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustomerName is the last column wrapped here and behaves like the other String
        ''' properties of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptGiftCertificates.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'rptGiftCertificates' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value goes through the indexer, so the row's state and the table's change
                ' events update as for every other column.
                Me(Me.tablerptGiftCertificates.CustomerNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
