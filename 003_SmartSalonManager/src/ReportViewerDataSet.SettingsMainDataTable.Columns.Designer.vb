Option Strict Off
Option Explicit On

Partial Public Class ReportViewerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptCustomerLastVisitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rptCustomerLastVisitRowDeletedEvent) Is Nothing) Then
                RaiseEvent rptCustomerLastVisitRowDeleted(Me, New rptCustomerLastVisitRowChangeEvent(CType(e.Row,rptCustomerLastVisitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rptCustomerLastVisitRowDeletingEvent) Is Nothing) Then
                RaiseEvent rptCustomerLastVisitRowDeleting(Me, New rptCustomerLastVisitRowChangeEvent(CType(e.Row,rptCustomerLastVisitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoverptCustomerLastVisitRow(ByVal row As rptCustomerLastVisitRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ReportViewerDataSet = New ReportViewerDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "rptCustomerLastVisitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SettingsMainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBusinessName As Global.System.Data.DataColumn
        
        Private columnStreet As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnPostalCode As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnEmailAddress As Global.System.Data.DataColumn
        
        Private columnWebsite As Global.System.Data.DataColumn
        
        Private columnLogo1 As Global.System.Data.DataColumn
        
        Private columnLogo2 As Global.System.Data.DataColumn
        
        Private columnSecondTaxApplyOnFirstTax As Global.System.Data.DataColumn
        
        Private columnTwoLevelsTaxation As Global.System.Data.DataColumn
        
        Private columnTax1Name As Global.System.Data.DataColumn
        
        Private columnTax1Rate As Global.System.Data.DataColumn
        
        Private columnTax2Name As Global.System.Data.DataColumn
        
        Private columnTax2Rate As Global.System.Data.DataColumn
        
        Private columnXChargeTransactionFolder As Global.System.Data.DataColumn
        
        Private columnXChargeServerIPAddress As Global.System.Data.DataColumn
        
        Private columnXChargeEnableForBoothRenters As Global.System.Data.DataColumn
        
        Private columnDatePrintDMY As Global.System.Data.DataColumn
        
        Private columnSMTPHost As Global.System.Data.DataColumn
        
        Private columnEmailPassword As Global.System.Data.DataColumn
        
        Private columnEmailFromAddress As Global.System.Data.DataColumn
        
        Private columnEmailUserName As Global.System.Data.DataColumn
        
        Private columnEmailRequiresAuthentication As Global.System.Data.DataColumn
        
        Private columnRoundingDecimalPlaces As Global.System.Data.DataColumn
        
        Private columnMainImageName As Global.System.Data.DataColumn
        
        Private columnWorkdayStartTime As Global.System.Data.DataColumn
        
        Private columnWorkdayEndTime As Global.System.Data.DataColumn
        
        Private columnProcessCreditCards As Global.System.Data.DataColumn
        
        Private columnWorkdayLength As Global.System.Data.DataColumn
        
        Private columnScreenResolution As Global.System.Data.DataColumn
        
        Private columnPrintReceipts As Global.System.Data.DataColumn
        
        Private columnPrePopulateCustomerLists As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SettingsMain"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusinessNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusinessName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StreetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebsiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SecondTaxApplyOnFirstTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecondTaxApplyOnFirstTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TwoLevelsTaxationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTwoLevelsTaxation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax1Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax1RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax1Rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax2Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tax2RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax2Rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property XChargeTransactionFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXChargeTransactionFolder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property XChargeServerIPAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXChargeServerIPAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property XChargeEnableForBoothRentersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXChargeEnableForBoothRenters
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatePrintDMYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatePrintDMY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMTPHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMTPHost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailFromAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailFromAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailRequiresAuthenticationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailRequiresAuthentication
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RoundingDecimalPlacesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundingDecimalPlaces
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MainImageNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainImageName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkdayStartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkdayStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkdayEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkdayEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcessCreditCardsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessCreditCards
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkdayLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkdayLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScreenResolutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScreenResolution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrintReceiptsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintReceipts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrePopulateCustomerListsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrePopulateCustomerLists
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SettingsMainRow
            Get
                Return CType(Me.Rows(index),SettingsMainRow)
            End Get
        End Property
        
        Public Event SettingsMainRowChanging As SettingsMainRowChangeEventHandler
        
        Public Event SettingsMainRowChanged As SettingsMainRowChangeEventHandler
        
        Public Event SettingsMainRowDeleting As SettingsMainRowChangeEventHandler
        
        Public Event SettingsMainRowDeleted As SettingsMainRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSettingsMainRow(ByVal row As SettingsMainRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSettingsMainRow( _
                    ByVal BusinessName As String,  _
                    ByVal Street As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal PostalCode As String,  _
                    ByVal Phone As String,  _
                    ByVal Fax As String,  _
                    ByVal EmailAddress As String,  _
                    ByVal Website As String,  _
                    ByVal Logo1 As String,  _
                    ByVal Logo2 As String,  _
                    ByVal SecondTaxApplyOnFirstTax As Boolean,  _
                    ByVal TwoLevelsTaxation As Boolean,  _
                    ByVal Tax1Name As String,  _
                    ByVal Tax1Rate As Decimal,  _
                    ByVal Tax2Name As String,  _
                    ByVal Tax2Rate As Decimal,  _
                    ByVal XChargeTransactionFolder As String,  _
                    ByVal XChargeServerIPAddress As String,  _
                    ByVal XChargeEnableForBoothRenters As String,  _
                    ByVal DatePrintDMY As Boolean,  _
                    ByVal SMTPHost As String,  _
                    ByVal EmailPassword As String,  _
                    ByVal EmailFromAddress As String,  _
                    ByVal EmailUserName As String,  _
                    ByVal EmailRequiresAuthentication As Boolean,  _
                    ByVal RoundingDecimalPlaces As Decimal,  _
                    ByVal MainImageName As String,  _
                    ByVal WorkdayStartTime As String,  _
                    ByVal WorkdayEndTime As String,  _
                    ByVal ProcessCreditCards As Boolean,  _
                    ByVal WorkdayLength As Decimal,  _
                    ByVal ScreenResolution As String,  _
                    ByVal PrintReceipts As Boolean,  _
                    ByVal PrePopulateCustomerLists As Boolean) As SettingsMainRow
            Dim rowSettingsMainRow As SettingsMainRow = CType(Me.NewRow,SettingsMainRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, BusinessName, Street, City, State, PostalCode, Phone, Fax, EmailAddress, Website, Logo1, Logo2, SecondTaxApplyOnFirstTax, TwoLevelsTaxation, Tax1Name, Tax1Rate, Tax2Name, Tax2Rate, XChargeTransactionFolder, XChargeServerIPAddress, XChargeEnableForBoothRenters, DatePrintDMY, SMTPHost, EmailPassword, EmailFromAddress, EmailUserName, EmailRequiresAuthentication, RoundingDecimalPlaces, MainImageName, WorkdayStartTime, WorkdayEndTime, ProcessCreditCards, WorkdayLength, ScreenResolution, PrintReceipts, PrePopulateCustomerLists}
            rowSettingsMainRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSettingsMainRow)
            Return rowSettingsMainRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SettingsMainDataTable = CType(MyBase.Clone,SettingsMainDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SettingsMainDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBusinessName = MyBase.Columns("BusinessName")
            Me.columnStreet = MyBase.Columns("Street")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnPostalCode = MyBase.Columns("PostalCode")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmailAddress = MyBase.Columns("EmailAddress")
            Me.columnWebsite = MyBase.Columns("Website")
            Me.columnLogo1 = MyBase.Columns("Logo1")
            Me.columnLogo2 = MyBase.Columns("Logo2")
            Me.columnSecondTaxApplyOnFirstTax = MyBase.Columns("SecondTaxApplyOnFirstTax")
            Me.columnTwoLevelsTaxation = MyBase.Columns("TwoLevelsTaxation")
            Me.columnTax1Name = MyBase.Columns("Tax1Name")
            Me.columnTax1Rate = MyBase.Columns("Tax1Rate")
            Me.columnTax2Name = MyBase.Columns("Tax2Name")
            Me.columnTax2Rate = MyBase.Columns("Tax2Rate")
            Me.columnXChargeTransactionFolder = MyBase.Columns("XChargeTransactionFolder")
            Me.columnXChargeServerIPAddress = MyBase.Columns("XChargeServerIPAddress")
            Me.columnXChargeEnableForBoothRenters = MyBase.Columns("XChargeEnableForBoothRenters")
            Me.columnDatePrintDMY = MyBase.Columns("DatePrintDMY")
            Me.columnSMTPHost = MyBase.Columns("SMTPHost")
            Me.columnEmailPassword = MyBase.Columns("EmailPassword")
            Me.columnEmailFromAddress = MyBase.Columns("EmailFromAddress")
            Me.columnEmailUserName = MyBase.Columns("EmailUserName")
            Me.columnEmailRequiresAuthentication = MyBase.Columns("EmailRequiresAuthentication")
            Me.columnRoundingDecimalPlaces = MyBase.Columns("RoundingDecimalPlaces")
            Me.columnMainImageName = MyBase.Columns("MainImageName")
            Me.columnWorkdayStartTime = MyBase.Columns("WorkdayStartTime")
            Me.columnWorkdayEndTime = MyBase.Columns("WorkdayEndTime")
            Me.columnProcessCreditCards = MyBase.Columns("ProcessCreditCards")
            Me.columnWorkdayLength = MyBase.Columns("WorkdayLength")
            Me.columnScreenResolution = MyBase.Columns("ScreenResolution")
            Me.columnPrintReceipts = MyBase.Columns("PrintReceipts")
            Me.columnPrePopulateCustomerLists = MyBase.Columns("PrePopulateCustomerLists")
        End Sub
        
    End Class
    
End Class
