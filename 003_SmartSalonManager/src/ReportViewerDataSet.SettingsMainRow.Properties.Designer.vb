Option Strict Off
Option Explicit On

Partial Public Class ReportViewerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class rptMarketingLabelsDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "rptMarketingLabelsDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class rptCustomerLastVisitRow
        Inherits Global.System.Data.DataRow
        
        Private tablerptCustomerLastVisit As rptCustomerLastVisitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerptCustomerLastVisit = CType(Me.Table,rptCustomerLastVisitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisit.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'rptCustomerLastVisit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisit.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisit.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'rptCustomerLastVisit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisit.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisit.ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'rptCustomerLastVisit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisit.ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LastVisit() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisit.LastVisitColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastVisit' in table 'rptCustomerLastVisit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisit.LastVisitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Logo1() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisit.Logo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'rptCustomerLastVisit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisit.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tablerptCustomerLastVisit.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'rptCustomerLastVisit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerptCustomerLastVisit.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisit.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIDNull()
            Me(Me.tablerptCustomerLastVisit.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisit.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFullNameNull()
            Me(Me.tablerptCustomerLastVisit.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisit.ContactPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactPhoneNull()
            Me(Me.tablerptCustomerLastVisit.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLastVisitNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisit.LastVisitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLastVisitNull()
            Me(Me.tablerptCustomerLastVisit.LastVisitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisit.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLogo1Null()
            Me(Me.tablerptCustomerLastVisit.Logo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tablerptCustomerLastVisit.BusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBusinessNameNull()
            Me(Me.tablerptCustomerLastVisit.BusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class SettingsMainRow
        Inherits Global.System.Data.DataRow
        
        Private tableSettingsMain As SettingsMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSettingsMain = CType(Me.Table,SettingsMainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Street() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.StreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Street' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.StreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.PostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCode' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.EmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailAddress' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.EmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Website() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.WebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Website' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.WebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Logo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.Logo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Logo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.Logo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo2' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.Logo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SecondTaxApplyOnFirstTax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.SecondTaxApplyOnFirstTaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecondTaxApplyOnFirstTax' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.SecondTaxApplyOnFirstTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TwoLevelsTaxation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.TwoLevelsTaxationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TwoLevelsTaxation' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.TwoLevelsTaxationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tax1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.Tax1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1Name' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.Tax1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tax1Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.Tax1RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1Rate' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.Tax1RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tax2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.Tax2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax2Name' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.Tax2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tax2Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.Tax2RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax2Rate' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.Tax2RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property XChargeTransactionFolder() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.XChargeTransactionFolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XChargeTransactionFolder' in table 'SettingsMain' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.XChargeTransactionFolderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property XChargeServerIPAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.XChargeServerIPAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XChargeServerIPAddress' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.XChargeServerIPAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property XChargeEnableForBoothRenters() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.XChargeEnableForBoothRentersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XChargeEnableForBoothRenters' in table 'SettingsMain' is DB" & _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.XChargeEnableForBoothRentersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DatePrintDMY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.DatePrintDMYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatePrintDMY' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.DatePrintDMYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SMTPHost() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.SMTPHostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMTPHost' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.SMTPHostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmailPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.EmailPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailPassword' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.EmailPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmailFromAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.EmailFromAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailFromAddress' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.EmailFromAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmailUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.EmailUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailUserName' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.EmailUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmailRequiresAuthentication() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.EmailRequiresAuthenticationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailRequiresAuthentication' in table 'SettingsMain' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.EmailRequiresAuthenticationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RoundingDecimalPlaces() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSettingsMain.RoundingDecimalPlacesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoundingDecimalPlaces' in table 'SettingsMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettingsMain.RoundingDecimalPlacesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
