'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DisplayIndividualDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DisplayIndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablecisa_individual As lanlafen_individualDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("lanlafen_individual")) Is Nothing) Then
                MyBase.Tables.Add(New lanlafen_individualDataTable(ds.Tables("lanlafen_individual")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lanlafen_individual() As lanlafen_individualDataTable
        Get
            Return Me.tablecisa_individual
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DisplayIndividualDataSet = CType(MyBase.Clone,DisplayIndividualDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("lanlafen_individual")) Is Nothing) Then
                MyBase.Tables.Add(New lanlafen_individualDataTable(ds.Tables("lanlafen_individual")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecisa_individual = CType(MyBase.Tables("lanlafen_individual"),lanlafen_individualDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecisa_individual) Is Nothing) Then
                Me.tablecisa_individual.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DisplayIndividualDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DisplayIndividualDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecisa_individual = New lanlafen_individualDataTable()
        MyBase.Tables.Add(Me.tablecisa_individual)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecisa_individual() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DisplayIndividualDataSet = New DisplayIndividualDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class lanlafen_individualDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_individualRow)
        
        Private columnidindividual As Global.System.Data.DataColumn
        
        Private columnidclient As Global.System.Data.DataColumn
        
        Private columnRecordType As Global.System.Data.DataColumn
        
        Private columnProviderCode As Global.System.Data.DataColumn
        
        Private columnBranchCode As Global.System.Data.DataColumn
        
        Private columnSubjectReferenceDate As Global.System.Data.DataColumn
        
        Private columnProviderSubjectNo As Global.System.Data.DataColumn
        
        Private columnidtitle As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnMiddleName As Global.System.Data.DataColumn
        
        Private columnSuffixName As Global.System.Data.DataColumn
        
        Private columnNickName As Global.System.Data.DataColumn
        
        Private columnPreviousLastName As Global.System.Data.DataColumn
        
        Private columnidgender As Global.System.Data.DataColumn
        
        Private columnDateOfBirth As Global.System.Data.DataColumn
        
        Private columnPlaceOfBirth As Global.System.Data.DataColumn
        
        Private columnidcountryBirth As Global.System.Data.DataColumn
        
        Private columnidcountryNationality As Global.System.Data.DataColumn
        
        Private columnidyesnoResident As Global.System.Data.DataColumn
        
        Private columnidcivilstatus As Global.System.Data.DataColumn
        
        Private columnNumDependants As Global.System.Data.DataColumn
        
        Private columnNumCarsOwned As Global.System.Data.DataColumn
        
        Private columnSpouseFirstName As Global.System.Data.DataColumn
        
        Private columnSpouseLastName As Global.System.Data.DataColumn
        
        Private columnSpouseMiddleName As Global.System.Data.DataColumn
        
        Private columnMothersMaidenFirstName As Global.System.Data.DataColumn
        
        Private columnMothersMaidenLastName As Global.System.Data.DataColumn
        
        Private columnMothersMaidenMiddleName As Global.System.Data.DataColumn
        
        Private columnFatherFirstName As Global.System.Data.DataColumn
        
        Private columnFatherLastName As Global.System.Data.DataColumn
        
        Private columnFatherMiddleName As Global.System.Data.DataColumn
        
        Private columnFatherSuffixName As Global.System.Data.DataColumn
        
        Private columnidaddress1type As Global.System.Data.DataColumn
        
        Private columnAddress1FullAddress As Global.System.Data.DataColumn
        
        Private columnAddress1StreetNo As Global.System.Data.DataColumn
        
        Private columnAddress1PostalCode As Global.System.Data.DataColumn
        
        Private columnAddress1Subdivision As Global.System.Data.DataColumn
        
        Private columnAddress1Barangay As Global.System.Data.DataColumn
        
        Private columnAddress1City As Global.System.Data.DataColumn
        
        Private columnAddress1Province As Global.System.Data.DataColumn
        
        Private columnidcountryAddress1 As Global.System.Data.DataColumn
        
        Private columnidholtypeAddress1 As Global.System.Data.DataColumn
        
        Private columnAddress1OccupiedSince As Global.System.Data.DataColumn
        
        Private columnidaddress2type As Global.System.Data.DataColumn
        
        Private columnAddress2FullAddress As Global.System.Data.DataColumn
        
        Private columnAddress2StreetNo As Global.System.Data.DataColumn
        
        Private columnAddress2PostalCode As Global.System.Data.DataColumn
        
        Private columnAddress2Subdivision As Global.System.Data.DataColumn
        
        Private columnAddress2Barangay As Global.System.Data.DataColumn
        
        Private columnAddress2City As Global.System.Data.DataColumn
        
        Private columnAddress2Province As Global.System.Data.DataColumn
        
        Private columnidcountryAddress2 As Global.System.Data.DataColumn
        
        Private columnidholtypeAddress2 As Global.System.Data.DataColumn
        
        Private columnAddress2OccupiedSince As Global.System.Data.DataColumn
        
        Private columnidIdent1Type1 As Global.System.Data.DataColumn
        
        Private columnIdent1Number As Global.System.Data.DataColumn
        
        Private columnidIdentType2 As Global.System.Data.DataColumn
        
        Private columnIdent2Number As Global.System.Data.DataColumn
        
        Private columnidIdentType3 As Global.System.Data.DataColumn
        
        Private columnIdent3Number As Global.System.Data.DataColumn
        
        Private columnidIdType1 As Global.System.Data.DataColumn
        
        Private columnID1Number As Global.System.Data.DataColumn
        
        Private columnID1IssueDate As Global.System.Data.DataColumn
        
        Private columnidcountryID1Issue As Global.System.Data.DataColumn
        
        Private columnID1ExpDate As Global.System.Data.DataColumn
        
        Private columnID1IssuedBy As Global.System.Data.DataColumn
        
        Private columnidIdType2 As Global.System.Data.DataColumn
        
        Private columnID2Number As Global.System.Data.DataColumn
        
        Private columnID2IssueDate As Global.System.Data.DataColumn
        
        Private columnidcountryID2Issue As Global.System.Data.DataColumn
        
        Private columnID2ExpDate As Global.System.Data.DataColumn
        
        Private columnID2IssuedBy As Global.System.Data.DataColumn
        
        Private columnidIdType3 As Global.System.Data.DataColumn
        
        Private columnID3Number As Global.System.Data.DataColumn
        
        Private columnID3IssueDate As Global.System.Data.DataColumn
        
        Private columnidcountryID3Issue As Global.System.Data.DataColumn
        
        Private columnID3ExpDate As Global.System.Data.DataColumn
        
        Private columnID3IssuedBy As Global.System.Data.DataColumn
        
        Private columnidcontacttype1 As Global.System.Data.DataColumn
        
        Private columnContact1Value As Global.System.Data.DataColumn
        
        Private columnidcontacttype2 As Global.System.Data.DataColumn
        
        Private columnContact2Value As Global.System.Data.DataColumn
        
        Private columnEmpCompanyName As Global.System.Data.DataColumn
        
        Private columnEmployerTIN As Global.System.Data.DataColumn
        
        Private columnEmpPhoneNo As Global.System.Data.DataColumn
        
        Private columnidpsicEmployer As Global.System.Data.DataColumn
        
        Private columnEmpGrossIncome As Global.System.Data.DataColumn
        
        Private columnidannualmonthlyEmp As Global.System.Data.DataColumn
        
        Private columnidcurrencyEmp As Global.System.Data.DataColumn
        
        Private columnidoccupstatusEmp As Global.System.Data.DataColumn
        
        Private columnEmpDateHiredFrom As Global.System.Data.DataColumn
        
        Private columnEmpDateHiredTo As Global.System.Data.DataColumn
        
        Private columnidpsocEmpOccupType As Global.System.Data.DataColumn
        
        Private columnSoleTraderName As Global.System.Data.DataColumn
        
        Private columnidaddresstypeSoleTrade1 As Global.System.Data.DataColumn
        
        Private columnSoleTrader1FullAddress As Global.System.Data.DataColumn
        
        Private columnSoleTrader1StreetNo As Global.System.Data.DataColumn
        
        Private columnSoleTrader1PostalCode As Global.System.Data.DataColumn
        
        Private columnSoleTrader1Subdivision As Global.System.Data.DataColumn
        
        Private columnSoleTrader1Barangay As Global.System.Data.DataColumn
        
        Private columnSoleTrader1City As Global.System.Data.DataColumn
        
        Private columnSoleTrader1Province As Global.System.Data.DataColumn
        
        Private columnidcountrySoleTraderr1 As Global.System.Data.DataColumn
        
        Private columnidHOLTypeSoleTrader1 As Global.System.Data.DataColumn
        
        Private columnSoleTrader1OccupiedSince As Global.System.Data.DataColumn
        
        Private columnidaddresstypeSoleTrader2 As Global.System.Data.DataColumn
        
        Private columnSoleTrader2FullAddress As Global.System.Data.DataColumn
        
        Private columnSoleTrader2StreetNo As Global.System.Data.DataColumn
        
        Private columnSoleTrader2PostalCode As Global.System.Data.DataColumn
        
        Private columnSoleTrader2Subdivision As Global.System.Data.DataColumn
        
        Private columnSoleTrader2Barangay As Global.System.Data.DataColumn
        
        Private columnSoleTrader2City As Global.System.Data.DataColumn
        
        Private columnSoleTrader2Province As Global.System.Data.DataColumn
        
        Private columnidcountrySoleTrader2 As Global.System.Data.DataColumn
        
        Private columnidHOLTypeSoleTrader2 As Global.System.Data.DataColumn
        
        Private columnSoleTrader2OccupiedSince As Global.System.Data.DataColumn
        
        Private columnididenttypeSoleTrader1 As Global.System.Data.DataColumn
        
        Private columnSoleTrader1IdentNo As Global.System.Data.DataColumn
        
        Private columnididenttypeSoleTrader2 As Global.System.Data.DataColumn
        
        Private columnSoleTrader2IdentNo As Global.System.Data.DataColumn
        
        Private columnidcontracttypeSoleTrader1 As Global.System.Data.DataColumn
        
        Private columnSoleTrader1ContactValue As Global.System.Data.DataColumn
        
        Private columnidcontacttypeSoleTrader2 As Global.System.Data.DataColumn
        
        Private columnSoleTrader2ContactValue As Global.System.Data.DataColumn
        
        Private columnval_title As Global.System.Data.DataColumn
        
        Private columnval_gender As Global.System.Data.DataColumn
        
        Private columnval_yesno As Global.System.Data.DataColumn
        
        Private columnval_civilstatus As Global.System.Data.DataColumn
        
        Private columnval_psic As Global.System.Data.DataColumn
        
        Private columnval_annualmonthly As Global.System.Data.DataColumn
        
        Private columnval_currency As Global.System.Data.DataColumn
        
        Private columnval_occupstatus As Global.System.Data.DataColumn
        
        Private columnval_psoc As Global.System.Data.DataColumn
        
        Private columnCountryBirth As Global.System.Data.DataColumn
        
        Private columnCountryNationality As Global.System.Data.DataColumn
        
        Private columnCountryAddress1 As Global.System.Data.DataColumn
        
        Private columnCountryAddress2 As Global.System.Data.DataColumn
        
        Private columnCountryID1Issue As Global.System.Data.DataColumn
        
        Private columnCountryID2Issue As Global.System.Data.DataColumn
        
        Private columnCountryID3Issue As Global.System.Data.DataColumn
        
        Private columnCountrySoleTrader1 As Global.System.Data.DataColumn
        
        Private columnCountrySoleTrader2 As Global.System.Data.DataColumn
        
        Private columnAddressType1 As Global.System.Data.DataColumn
        
        Private columnAddressType2 As Global.System.Data.DataColumn
        
        Private columnAddressTypeSoleTrader1 As Global.System.Data.DataColumn
        
        Private columnAddressTypeSoleTrader2 As Global.System.Data.DataColumn
        
        Private columnHOLTypeAddress1 As Global.System.Data.DataColumn
        
        Private columnHOLTypeAddress2 As Global.System.Data.DataColumn
        
        Private columnHOLTypeSoleTrader1 As Global.System.Data.DataColumn
        
        Private columnHOLTypeSoleTrader2 As Global.System.Data.DataColumn
        
        Private columnIdentType1 As Global.System.Data.DataColumn
        
        Private columnIdentType2 As Global.System.Data.DataColumn
        
        Private columnIdentType3 As Global.System.Data.DataColumn
        
        Private columnIdentTypeSoleTrader1 As Global.System.Data.DataColumn
        
        Private columnIdentTypeSoleTrader2 As Global.System.Data.DataColumn
        
        Private columnIDType1 As Global.System.Data.DataColumn
        
        Private columnIDType2 As Global.System.Data.DataColumn
        
        Private columnIDType3 As Global.System.Data.DataColumn
        
        Private columnContactType1 As Global.System.Data.DataColumn
        
        Private columnContactType2 As Global.System.Data.DataColumn
        
        Private columnContactTypeSoleTrader1 As Global.System.Data.DataColumn
        
        Private columnContactTypeSoleTrader2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_individual"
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
        Public ReadOnly Property idindividualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidindividual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idclientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidclient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecordTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProviderCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProviderCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BranchCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubjectReferenceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubjectReferenceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProviderSubjectNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProviderSubjectNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idtitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidtitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiddleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SuffixNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuffixName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NickNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNickName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PreviousLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idgenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidgender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfBirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlaceOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaceOfBirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcountryBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcountryBirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcountryNationalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcountryNationality
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idyesnoResidentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidyesnoResident
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcivilstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcivilstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumDependantsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumDependants
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumCarsOwnedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCarsOwned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpouseFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpouseFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpouseLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpouseLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpouseMiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpouseMiddleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MothersMaidenFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMothersMaidenFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MothersMaidenLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMothersMaidenLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MothersMaidenMiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMothersMaidenMiddleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FatherFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatherFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FatherLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatherLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FatherMiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatherMiddleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FatherSuffixNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatherSuffixName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idaddress1typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidaddress1type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1FullAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1FullAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1StreetNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1StreetNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1PostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1PostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1SubdivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1Subdivision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1BarangayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1Barangay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1ProvinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1Province
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcountryAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcountryAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idholtypeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidholtypeAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1OccupiedSinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1OccupiedSince
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idaddress2typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidaddress2type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2FullAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2FullAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2StreetNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2StreetNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2PostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2PostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2SubdivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2Subdivision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2BarangayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2Barangay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2ProvinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2Province
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcountryAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcountryAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idholtypeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidholtypeAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2OccupiedSinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2OccupiedSince
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idIdent1Type1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidIdent1Type1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ident1NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdent1Number
            End Get
        End Property
        
    End Class
    
End Class
