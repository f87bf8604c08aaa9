'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("WelnetoLoansDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class WelnetoLoansDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableloan As loanDataTable
    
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
            If (Not (ds.Tables("loan")) Is Nothing) Then
                MyBase.Tables.Add(New loanDataTable(ds.Tables("loan")))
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
    Public ReadOnly Property loan() As loanDataTable
        Get
            Return Me.tableloan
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
        Dim cln As WelnetoLoansDataSet = CType(MyBase.Clone,WelnetoLoansDataSet)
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
            If (Not (ds.Tables("loan")) Is Nothing) Then
                MyBase.Tables.Add(New loanDataTable(ds.Tables("loan")))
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
        Me.tableloan = CType(MyBase.Tables("loan"),loanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableloan) Is Nothing) Then
                Me.tableloan.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "WelnetoLoansDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/WelnetoLoansDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableloan = New loanDataTable()
        MyBase.Tables.Add(Me.tableloan)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeloan() As Boolean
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
        Dim ds As WelnetoLoansDataSet = New WelnetoLoansDataSet()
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
    
    Public Delegate Sub loanRowChangeEventHandler(ByVal sender As Object, ByVal e As loanRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class loanDataTable
        Inherits Global.System.Data.TypedTableBase(Of loanRow)
        
        Private columnidloan As Global.System.Data.DataColumn
        
        Private columnidproject As Global.System.Data.DataColumn
        
        Private columniddoc_num As Global.System.Data.DataColumn
        
        Private columndoc_date As Global.System.Data.DataColumn
        
        Private columnidgl4 As Global.System.Data.DataColumn
        
        Private columnidclient As Global.System.Data.DataColumn
        
        Private columnidusers As Global.System.Data.DataColumn
        
        Private columnidloan_charges_type As Global.System.Data.DataColumn
        
        Private columnloan_amount As Global.System.Data.DataColumn
        
        Private columninterest_rate As Global.System.Data.DataColumn
        
        Private columnservice_rate As Global.System.Data.DataColumn
        
        Private columnamortization As Global.System.Data.DataColumn
        
        Private columnnumberpayment As Global.System.Data.DataColumn
        
        Private columnidmodepayment As Global.System.Data.DataColumn
        
        Private columnprincipal As Global.System.Data.DataColumn
        
        Private columninterest As Global.System.Data.DataColumn
        
        Private columnservice_fee As Global.System.Data.DataColumn
        
        Private columnservice_amortize As Global.System.Data.DataColumn
        
        Private columnterms As Global.System.Data.DataColumn
        
        Private columndate_granted As Global.System.Data.DataColumn
        
        Private columnfirst_paydate As Global.System.Data.DataColumn
        
        Private columnmaturity As Global.System.Data.DataColumn
        
        Private columnnotes As Global.System.Data.DataColumn
        
        Private columnreleased As Global.System.Data.DataColumn
        
        Private columnrestructured As Global.System.Data.DataColumn
        
        Private columnlitigation As Global.System.Data.DataColumn
        
        Private columnclosed As Global.System.Data.DataColumn
        
        Private columndiminishing As Global.System.Data.DataColumn
        
        Private columnaddon As Global.System.Data.DataColumn
        
        Private columndeducted As Global.System.Data.DataColumn
        
        Private columnposted As Global.System.Data.DataColumn
        
        Private columncancelled As Global.System.Data.DataColumn
        
        Private columnlast_update As Global.System.Data.DataColumn
        
        Private columndate_created As Global.System.Data.DataColumn
        
        Private columnloan_status As Global.System.Data.DataColumn
        
        Private columnloan_balance As Global.System.Data.DataColumn
        
        Private columninterest_forward As Global.System.Data.DataColumn
        
        Private columnservice_forward As Global.System.Data.DataColumn
        
        Private columndeclining As Global.System.Data.DataColumn
        
        Private columnpayroll As Global.System.Data.DataColumn
        
        Private columntotal_loan_amount As Global.System.Data.DataColumn
        
        Private columnsalary As Global.System.Data.DataColumn
        
        Private columnpayslip_deduction As Global.System.Data.DataColumn
        
        Private columnservice_add_on As Global.System.Data.DataColumn
        
        Private columnservice_amount As Global.System.Data.DataColumn
        
        Private columnidtran As Global.System.Data.DataColumn
        
        Private columnshare_amort As Global.System.Data.DataColumn
        
        Private columnsavings_amort As Global.System.Data.DataColumn
        
        Private columnDocNumber As Global.System.Data.DataColumn
        
        Private columnGLAccountCode As Global.System.Data.DataColumn
        
        Private columnGLAccountSName As Global.System.Data.DataColumn
        
        Private columnClientCode As Global.System.Data.DataColumn
        
        Private columnClientName As Global.System.Data.DataColumn
        
        Private columnModeOfPayment As Global.System.Data.DataColumn
        
        Private columnLoanBalanceComp As Global.System.Data.DataColumn
        
        Private columnAmortCountComp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "loan"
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
        Public ReadOnly Property idloanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidloan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idprojectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidproject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iddoc_numColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniddoc_num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property doc_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoc_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idgl4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidgl4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idclientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidclient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idusersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidusers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idloan_charges_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidloan_charges_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property loan_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnloan_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interest_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninterest_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property service_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservice_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amortizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamortization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numberpaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumberpayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idmodepaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidmodepayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property principalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprincipal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninterest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property service_feeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservice_fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property service_amortizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservice_amortize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property termsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnterms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_grantedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_granted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property first_paydateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirst_paydate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property maturityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaturity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property releasedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreleased
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property restructuredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrestructured
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property litigationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlitigation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property closedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclosed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property diminishingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiminishing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deductedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeducted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property postedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnposted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cancelledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncancelled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property last_updateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlast_update
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_createdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_created
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property loan_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnloan_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property loan_balanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnloan_balance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interest_forwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninterest_forward
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property service_forwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservice_forward
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property decliningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeclining
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property payrollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpayroll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property total_loan_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_loan_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property salaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property payslip_deductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpayslip_deduction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property service_add_onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservice_add_on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property service_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservice_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idtranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidtran
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property share_amortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshare_amort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property savings_amortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsavings_amort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DocNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GLAccountCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLAccountCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GLAccountSNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLAccountSName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModeOfPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModeOfPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoanBalanceCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoanBalanceComp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmortCountCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmortCountComp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As loanRow
            Get
                Return CType(Me.Rows(index),loanRow)
            End Get
        End Property
        
        Public Event loanRowChanging As loanRowChangeEventHandler
        
        Public Event loanRowChanged As loanRowChangeEventHandler
        
        Public Event loanRowDeleting As loanRowChangeEventHandler
        
        Public Event loanRowDeleted As loanRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddloanRow(ByVal row As loanRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddloanRow(ByVal idloan As UInteger, ByVal idproject As Byte, ByVal iddoc_num As UInteger, ByVal doc_date As Date, ByVal idgl4 As UShort, ByVal idclient As UInteger, ByVal idusers As UShort, ByVal idloan_charges_type As UInteger, ByVal loan_amount As Decimal, ByVal interest_rate As Decimal, ByVal service_rate As Decimal, ByVal amortization As Decimal, ByVal numberpayment As UInteger, ByVal idmodepayment As Byte, ByVal principal As Decimal, ByVal interest As Decimal, ByVal service_fee As Decimal, ByVal service_amortize As Byte, ByVal terms As Decimal, ByVal date_granted As Date, ByVal first_paydate As Date, ByVal maturity As Date, ByVal notes As String, ByVal released As Boolean, ByVal restructured As Boolean, ByVal litigation As Boolean, ByVal closed As Boolean, ByVal diminishing As Boolean, ByVal addon As Boolean, ByVal deducted As Boolean, ByVal posted As Boolean, ByVal cancelled As Boolean, ByVal last_update As Date, ByVal date_created As Date, ByVal loan_status As String, ByVal loan_balance As Decimal, ByVal interest_forward As Decimal, ByVal service_forward As Decimal, ByVal declining As Boolean, ByVal payroll As Boolean, ByVal total_loan_amount As Decimal, ByVal salary As Decimal, ByVal payslip_deduction As Decimal, ByVal service_add_on As Boolean, ByVal service_amount As Decimal, ByVal idtran As UInteger, ByVal share_amort As Decimal, ByVal savings_amort As Decimal, ByVal DocNumber As String, ByVal GLAccountCode As String, ByVal GLAccountSName As String, ByVal ClientCode As String, ByVal ClientName As String, ByVal ModeOfPayment As String, ByVal LoanBalanceComp As Decimal, ByVal AmortCountComp As UShort) As loanRow
            Dim rowloanRow As loanRow = CType(Me.NewRow,loanRow)
            Dim columnValuesArray() As Object = New Object() {idloan, idproject, iddoc_num, doc_date, idgl4, idclient, idusers, idloan_charges_type, loan_amount, interest_rate, service_rate, amortization, numberpayment, idmodepayment, principal, interest, service_fee, service_amortize, terms, date_granted, first_paydate, maturity, notes, released, restructured, litigation, closed, diminishing, addon, deducted, posted, cancelled, last_update, date_created, loan_status, loan_balance, interest_forward, service_forward, declining, payroll, total_loan_amount, salary, payslip_deduction, service_add_on, service_amount, idtran, share_amort, savings_amort, DocNumber, GLAccountCode, GLAccountSName, ClientCode, ClientName, ModeOfPayment, LoanBalanceComp, AmortCountComp}
            rowloanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowloanRow)
            Return rowloanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidloan(ByVal idloan As UInteger) As loanRow
            Return CType(Me.Rows.Find(New Object() {idloan}),loanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As loanDataTable = CType(MyBase.Clone,loanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New loanDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidloan = MyBase.Columns("idloan")
            Me.columnidproject = MyBase.Columns("idproject")
            Me.columniddoc_num = MyBase.Columns("iddoc_num")
            Me.columndoc_date = MyBase.Columns("doc_date")
            Me.columnidgl4 = MyBase.Columns("idgl4")
            Me.columnidclient = MyBase.Columns("idclient")
            Me.columnidusers = MyBase.Columns("idusers")
            Me.columnidloan_charges_type = MyBase.Columns("idloan_charges_type")
            Me.columnloan_amount = MyBase.Columns("loan_amount")
            Me.columninterest_rate = MyBase.Columns("interest_rate")
            Me.columnservice_rate = MyBase.Columns("service_rate")
            Me.columnamortization = MyBase.Columns("amortization")
            Me.columnnumberpayment = MyBase.Columns("numberpayment")
            Me.columnidmodepayment = MyBase.Columns("idmodepayment")
            Me.columnprincipal = MyBase.Columns("principal")
            Me.columninterest = MyBase.Columns("interest")
            Me.columnservice_fee = MyBase.Columns("service_fee")
            Me.columnservice_amortize = MyBase.Columns("service_amortize")
            Me.columnterms = MyBase.Columns("terms")
            Me.columndate_granted = MyBase.Columns("date_granted")
            Me.columnfirst_paydate = MyBase.Columns("first_paydate")
            Me.columnmaturity = MyBase.Columns("maturity")
            Me.columnnotes = MyBase.Columns("notes")
            Me.columnreleased = MyBase.Columns("released")
            Me.columnrestructured = MyBase.Columns("restructured")
            Me.columnlitigation = MyBase.Columns("litigation")
            Me.columnclosed = MyBase.Columns("closed")
            Me.columndiminishing = MyBase.Columns("diminishing")
            Me.columnaddon = MyBase.Columns("addon")
            Me.columndeducted = MyBase.Columns("deducted")
            Me.columnposted = MyBase.Columns("posted")
            Me.columncancelled = MyBase.Columns("cancelled")
            Me.columnlast_update = MyBase.Columns("last_update")
            Me.columndate_created = MyBase.Columns("date_created")
            Me.columnloan_status = MyBase.Columns("loan_status")
            Me.columnloan_balance = MyBase.Columns("loan_balance")
            Me.columninterest_forward = MyBase.Columns("interest_forward")
            Me.columnservice_forward = MyBase.Columns("service_forward")
            Me.columndeclining = MyBase.Columns("declining")
            Me.columnpayroll = MyBase.Columns("payroll")
            Me.columntotal_loan_amount = MyBase.Columns("total_loan_amount")
            Me.columnsalary = MyBase.Columns("salary")
            Me.columnpayslip_deduction = MyBase.Columns("payslip_deduction")
            Me.columnservice_add_on = MyBase.Columns("service_add_on")
            Me.columnservice_amount = MyBase.Columns("service_amount")
            Me.columnidtran = MyBase.Columns("idtran")
            Me.columnshare_amort = MyBase.Columns("share_amort")
            Me.columnsavings_amort = MyBase.Columns("savings_amort")
            Me.columnDocNumber = MyBase.Columns("DocNumber")
            Me.columnGLAccountCode = MyBase.Columns("GLAccountCode")
            Me.columnGLAccountSName = MyBase.Columns("GLAccountSName")
            Me.columnClientCode = MyBase.Columns("ClientCode")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columnModeOfPayment = MyBase.Columns("ModeOfPayment")
            Me.columnLoanBalanceComp = MyBase.Columns("LoanBalanceComp")
            Me.columnAmortCountComp = MyBase.Columns("AmortCountComp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidloan = New Global.System.Data.DataColumn("idloan", GetType(Global.System.UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidloan)
            Me.columnidproject = New Global.System.Data.DataColumn("idproject", GetType(Global.System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidproject)
            Me.columniddoc_num = New Global.System.Data.DataColumn("iddoc_num", GetType(Global.System.UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniddoc_num)
            Me.columndoc_date = New Global.System.Data.DataColumn("doc_date", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoc_date)
            Me.columnidgl4 = New Global.System.Data.DataColumn("idgl4", GetType(Global.System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidgl4)
            Me.columnidclient = New Global.System.Data.DataColumn("idclient", GetType(Global.System.UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidclient)
            Me.columnidusers = New Global.System.Data.DataColumn("idusers", GetType(Global.System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidusers)
            Me.columnidloan_charges_type = New Global.System.Data.DataColumn("idloan_charges_type", GetType(Global.System.UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidloan_charges_type)
            Me.columnloan_amount = New Global.System.Data.DataColumn("loan_amount", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloan_amount)
            Me.columninterest_rate = New Global.System.Data.DataColumn("interest_rate", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest_rate)
            Me.columnservice_rate = New Global.System.Data.DataColumn("service_rate", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservice_rate)
            Me.columnamortization = New Global.System.Data.DataColumn("amortization", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamortization)
            Me.columnnumberpayment = New Global.System.Data.DataColumn("numberpayment", GetType(Global.System.UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumberpayment)
            Me.columnidmodepayment = New Global.System.Data.DataColumn("idmodepayment", GetType(Global.System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidmodepayment)
            Me.columnprincipal = New Global.System.Data.DataColumn("principal", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprincipal)
            Me.columninterest = New Global.System.Data.DataColumn("interest", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest)
            Me.columnservice_fee = New Global.System.Data.DataColumn("service_fee", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservice_fee)
            Me.columnservice_amortize = New Global.System.Data.DataColumn("service_amortize", GetType(Global.System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservice_amortize)
            Me.columnterms = New Global.System.Data.DataColumn("terms", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterms)
            Me.columndate_granted = New Global.System.Data.DataColumn("date_granted", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_granted)
            Me.columnfirst_paydate = New Global.System.Data.DataColumn("first_paydate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirst_paydate)
            Me.columnmaturity = New Global.System.Data.DataColumn("maturity", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaturity)
            Me.columnnotes = New Global.System.Data.DataColumn("notes", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotes)
            Me.columnreleased = New Global.System.Data.DataColumn("released", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreleased)
            Me.columnrestructured = New Global.System.Data.DataColumn("restructured", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrestructured)
            Me.columnlitigation = New Global.System.Data.DataColumn("litigation", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlitigation)
            Me.columnclosed = New Global.System.Data.DataColumn("closed", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclosed)
            Me.columndiminishing = New Global.System.Data.DataColumn("diminishing", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiminishing)
            Me.columnaddon = New Global.System.Data.DataColumn("addon", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddon)
            Me.columndeducted = New Global.System.Data.DataColumn("deducted", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeducted)
            Me.columnposted = New Global.System.Data.DataColumn("posted", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposted)
            Me.columncancelled = New Global.System.Data.DataColumn("cancelled", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncancelled)
            Me.columnlast_update = New Global.System.Data.DataColumn("last_update", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_update)
            Me.columndate_created = New Global.System.Data.DataColumn("date_created", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_created)
            Me.columnloan_status = New Global.System.Data.DataColumn("loan_status", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloan_status)
            Me.columnloan_balance = New Global.System.Data.DataColumn("loan_balance", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloan_balance)
            Me.columninterest_forward = New Global.System.Data.DataColumn("interest_forward", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest_forward)
            Me.columnservice_forward = New Global.System.Data.DataColumn("service_forward", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservice_forward)
            Me.columndeclining = New Global.System.Data.DataColumn("declining", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeclining)
            Me.columnpayroll = New Global.System.Data.DataColumn("payroll", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayroll)
            Me.columntotal_loan_amount = New Global.System.Data.DataColumn("total_loan_amount", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_loan_amount)
            Me.columnsalary = New Global.System.Data.DataColumn("salary", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsalary)
            Me.columnpayslip_deduction = New Global.System.Data.DataColumn("payslip_deduction", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayslip_deduction)
            Me.columnservice_add_on = New Global.System.Data.DataColumn("service_add_on", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservice_add_on)
            Me.columnservice_amount = New Global.System.Data.DataColumn("service_amount", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservice_amount)
            Me.columnidtran = New Global.System.Data.DataColumn("idtran", GetType(Global.System.UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidtran)
            Me.columnshare_amort = New Global.System.Data.DataColumn("share_amort", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshare_amort)
            Me.columnsavings_amort = New Global.System.Data.DataColumn("savings_amort", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsavings_amort)
            Me.columnDocNumber = New Global.System.Data.DataColumn("DocNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocNumber)
            Me.columnGLAccountCode = New Global.System.Data.DataColumn("GLAccountCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLAccountCode)
            Me.columnGLAccountSName = New Global.System.Data.DataColumn("GLAccountSName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLAccountSName)
            Me.columnClientCode = New Global.System.Data.DataColumn("ClientCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCode)
            Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientName)
            Me.columnModeOfPayment = New Global.System.Data.DataColumn("ModeOfPayment", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModeOfPayment)
            Me.columnLoanBalanceComp = New Global.System.Data.DataColumn("LoanBalanceComp", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoanBalanceComp)
            Me.columnAmortCountComp = New Global.System.Data.DataColumn("AmortCountComp", GetType(Global.System.UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortCountComp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidloan}, true))
            Me.columnidloan.AllowDBNull = false
            Me.columnidloan.Unique = true
            Me.columnidproject.AllowDBNull = false
            Me.columniddoc_num.AllowDBNull = false
            Me.columndoc_date.AllowDBNull = false
            Me.columnidgl4.AllowDBNull = false
            Me.columnidclient.AllowDBNull = false
            Me.columnidusers.AllowDBNull = false
            Me.columnloan_amount.AllowDBNull = false
            Me.columnservice_rate.AllowDBNull = false
            Me.columnamortization.AllowDBNull = false
            Me.columnnumberpayment.AllowDBNull = false
            Me.columnidmodepayment.AllowDBNull = false
            Me.columnprincipal.AllowDBNull = false
            Me.columninterest.AllowDBNull = false
            Me.columnservice_fee.AllowDBNull = false
            Me.columnservice_amortize.AllowDBNull = false
            Me.columnterms.AllowDBNull = false
            Me.columndate_granted.AllowDBNull = false
            Me.columnfirst_paydate.AllowDBNull = false
            Me.columnmaturity.AllowDBNull = false
            Me.columnnotes.MaxLength = 300
            Me.columnreleased.AllowDBNull = false
            Me.columnrestructured.AllowDBNull = false
            Me.columnlitigation.AllowDBNull = false
            Me.columnclosed.AllowDBNull = false
            Me.columndiminishing.AllowDBNull = false
            Me.columnaddon.AllowDBNull = false
            Me.columndeducted.AllowDBNull = false
            Me.columnposted.AllowDBNull = false
            Me.columncancelled.AllowDBNull = false
            Me.columnlast_update.AllowDBNull = false
            Me.columndate_created.AllowDBNull = false
            Me.columnloan_status.MaxLength = 1
            Me.columnloan_balance.AllowDBNull = false
            Me.columninterest_forward.AllowDBNull = false
            Me.columnservice_forward.AllowDBNull = false
            Me.columndeclining.AllowDBNull = false
            Me.columnpayroll.AllowDBNull = false
            Me.columnservice_add_on.AllowDBNull = false
            Me.columnDocNumber.MaxLength = 10
            Me.columnGLAccountCode.MaxLength = 8
            Me.columnGLAccountSName.MaxLength = 15
            Me.columnClientCode.MaxLength = 20
            Me.columnClientName.MaxLength = 60
            Me.columnModeOfPayment.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewloanRow() As loanRow
            Return CType(Me.NewRow,loanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New loanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(loanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.loanRowChangedEvent) Is Nothing) Then
                RaiseEvent loanRowChanged(Me, New loanRowChangeEvent(CType(e.Row,loanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.loanRowChangingEvent) Is Nothing) Then
                RaiseEvent loanRowChanging(Me, New loanRowChangeEvent(CType(e.Row,loanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.loanRowDeletedEvent) Is Nothing) Then
                RaiseEvent loanRowDeleted(Me, New loanRowChangeEvent(CType(e.Row,loanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.loanRowDeletingEvent) Is Nothing) Then
                RaiseEvent loanRowDeleting(Me, New loanRowChangeEvent(CType(e.Row,loanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveloanRow(ByVal row As loanRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As WelnetoLoansDataSet = New WelnetoLoansDataSet()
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
            attribute2.FixedValue = "loanDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class loanRow
        Inherits Global.System.Data.DataRow
        
        Private tableloan As loanDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableloan = CType(Me.Table,loanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idloan() As UInteger
            Get
                Return CType(Me(Me.tableloan.idloanColumn),UInteger)
            End Get
            Set
                Me(Me.tableloan.idloanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idproject() As Byte
            Get
                Return CType(Me(Me.tableloan.idprojectColumn),Byte)
            End Get
            Set
                Me(Me.tableloan.idprojectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iddoc_num() As UInteger
            Get
                Return CType(Me(Me.tableloan.iddoc_numColumn),UInteger)
            End Get
            Set
                Me(Me.tableloan.iddoc_numColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property doc_date() As Date
            Get
                Return CType(Me(Me.tableloan.doc_dateColumn),Date)
            End Get
            Set
                Me(Me.tableloan.doc_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idgl4() As UShort
            Get
                Return CType(Me(Me.tableloan.idgl4Column),UShort)
            End Get
            Set
                Me(Me.tableloan.idgl4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idclient() As UInteger
            Get
                Return CType(Me(Me.tableloan.idclientColumn),UInteger)
            End Get
            Set
                Me(Me.tableloan.idclientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idusers() As UShort
            Get
                Return CType(Me(Me.tableloan.idusersColumn),UShort)
            End Get
            Set
                Me(Me.tableloan.idusersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idloan_charges_type() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableloan.idloan_charges_typeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idloan_charges_type' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.idloan_charges_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property loan_amount() As Decimal
            Get
                Return CType(Me(Me.tableloan.loan_amountColumn),Decimal)
            End Get
            Set
                Me(Me.tableloan.loan_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interest_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableloan.interest_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'interest_rate' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.interest_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property service_rate() As Decimal
            Get
                Return CType(Me(Me.tableloan.service_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tableloan.service_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amortization() As Decimal
            Get
                Return CType(Me(Me.tableloan.amortizationColumn),Decimal)
            End Get
            Set
                Me(Me.tableloan.amortizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numberpayment() As UInteger
            Get
                Return CType(Me(Me.tableloan.numberpaymentColumn),UInteger)
            End Get
            Set
                Me(Me.tableloan.numberpaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idmodepayment() As Byte
            Get
                Return CType(Me(Me.tableloan.idmodepaymentColumn),Byte)
            End Get
            Set
                Me(Me.tableloan.idmodepaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property principal() As Decimal
            Get
                Return CType(Me(Me.tableloan.principalColumn),Decimal)
            End Get
            Set
                Me(Me.tableloan.principalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interest() As Decimal
            Get
                Return CType(Me(Me.tableloan.interestColumn),Decimal)
            End Get
            Set
                Me(Me.tableloan.interestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property service_fee() As Decimal
            Get
                Return CType(Me(Me.tableloan.service_feeColumn),Decimal)
            End Get
            Set
                Me(Me.tableloan.service_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property service_amortize() As Byte
            Get
                Return CType(Me(Me.tableloan.service_amortizeColumn),Byte)
            End Get
            Set
                Me(Me.tableloan.service_amortizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms() As Decimal
            Get
                Return CType(Me(Me.tableloan.termsColumn),Decimal)
            End Get
            Set
                Me(Me.tableloan.termsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_granted() As Date
            Get
                Return CType(Me(Me.tableloan.date_grantedColumn),Date)
            End Get
            Set
                Me(Me.tableloan.date_grantedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property first_paydate() As Date
            Get
                Return CType(Me(Me.tableloan.first_paydateColumn),Date)
            End Get
            Set
                Me(Me.tableloan.first_paydateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property maturity() As Date
            Get
                Return CType(Me(Me.tableloan.maturityColumn),Date)
            End Get
            Set
                Me(Me.tableloan.maturityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableloan.notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notes' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property released() As Boolean
            Get
                Return CType(Me(Me.tableloan.releasedColumn),Boolean)
            End Get
            Set
                Me(Me.tableloan.releasedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property restructured() As Boolean
            Get
                Return CType(Me(Me.tableloan.restructuredColumn),Boolean)
            End Get
            Set
                Me(Me.tableloan.restructuredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property litigation() As Boolean
            Get
                Return CType(Me(Me.tableloan.litigationColumn),Boolean)
            End Get
            Set
                Me(Me.tableloan.litigationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property closed() As Boolean
            Get
                Return CType(Me(Me.tableloan.closedColumn),Boolean)
            End Get
            Set
                Me(Me.tableloan.closedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diminishing() As Boolean
            Get
                Return CType(Me(Me.tableloan.diminishingColumn),Boolean)
            End Get
            Set
                Me(Me.tableloan.diminishingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addon() As Boolean
            Get
                Return CType(Me(Me.tableloan.addonColumn),Boolean)
            End Get
            Set
                Me(Me.tableloan.addonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deducted() As Boolean
            Get
                Return CType(Me(Me.tableloan.deductedColumn),Boolean)
            End Get
            Set
                Me(Me.tableloan.deductedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property posted() As Boolean
            Get
                Return CType(Me(Me.tableloan.postedColumn),Boolean)
            End Get
            Set
                Me(Me.tableloan.postedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cancelled() As Boolean
            Get
                Return CType(Me(Me.tableloan.cancelledColumn),Boolean)
            End Get
            Set
                Me(Me.tableloan.cancelledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property last_update() As Date
            Get
                Return CType(Me(Me.tableloan.last_updateColumn),Date)
            End Get
            Set
                Me(Me.tableloan.last_updateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_created() As Date
            Get
                Return CType(Me(Me.tableloan.date_createdColumn),Date)
            End Get
            Set
                Me(Me.tableloan.date_createdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property loan_status() As String
            Get
                Try 
                    Return CType(Me(Me.tableloan.loan_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loan_status' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.loan_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property loan_balance() As Decimal
            Get
                Return CType(Me(Me.tableloan.loan_balanceColumn),Decimal)
            End Get
            Set
                Me(Me.tableloan.loan_balanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interest_forward() As Decimal
            Get
                Return CType(Me(Me.tableloan.interest_forwardColumn),Decimal)
            End Get
            Set
                Me(Me.tableloan.interest_forwardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property service_forward() As Decimal
            Get
                Return CType(Me(Me.tableloan.service_forwardColumn),Decimal)
            End Get
            Set
                Me(Me.tableloan.service_forwardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property declining() As Boolean
            Get
                Return CType(Me(Me.tableloan.decliningColumn),Boolean)
            End Get
            Set
                Me(Me.tableloan.decliningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property payroll() As Boolean
            Get
                Return CType(Me(Me.tableloan.payrollColumn),Boolean)
            End Get
            Set
                Me(Me.tableloan.payrollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total_loan_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableloan.total_loan_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_loan_amount' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.total_loan_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property salary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableloan.salaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'salary' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.salaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property payslip_deduction() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableloan.payslip_deductionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payslip_deduction' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.payslip_deductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property service_add_on() As Boolean
            Get
                Return CType(Me(Me.tableloan.service_add_onColumn),Boolean)
            End Get
            Set
                Me(Me.tableloan.service_add_onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property service_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableloan.service_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'service_amount' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.service_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idtran() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableloan.idtranColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idtran' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.idtranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property share_amort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableloan.share_amortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'share_amort' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.share_amortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property savings_amort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableloan.savings_amortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'savings_amort' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.savings_amortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableloan.DocNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocNumber' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.DocNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GLAccountCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableloan.GLAccountCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLAccountCode' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.GLAccountCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GLAccountSName() As String
            Get
                Try 
                    Return CType(Me(Me.tableloan.GLAccountSNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLAccountSName' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.GLAccountSNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableloan.ClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCode' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableloan.ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientName' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.ClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModeOfPayment() As String
            Get
                Try 
                    Return CType(Me(Me.tableloan.ModeOfPaymentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModeOfPayment' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.ModeOfPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoanBalanceComp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableloan.LoanBalanceCompColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoanBalanceComp' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.LoanBalanceCompColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmortCountComp() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableloan.AmortCountCompColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmortCountComp' in table 'loan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableloan.AmortCountCompColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isidloan_charges_typeNull() As Boolean
            Return Me.IsNull(Me.tableloan.idloan_charges_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setidloan_charges_typeNull()
            Me(Me.tableloan.idloan_charges_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinterest_rateNull() As Boolean
            Return Me.IsNull(Me.tableloan.interest_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinterest_rateNull()
            Me(Me.tableloan.interest_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnotesNull() As Boolean
            Return Me.IsNull(Me.tableloan.notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnotesNull()
            Me(Me.tableloan.notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isloan_statusNull() As Boolean
            Return Me.IsNull(Me.tableloan.loan_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setloan_statusNull()
            Me(Me.tableloan.loan_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istotal_loan_amountNull() As Boolean
            Return Me.IsNull(Me.tableloan.total_loan_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settotal_loan_amountNull()
            Me(Me.tableloan.total_loan_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssalaryNull() As Boolean
            Return Me.IsNull(Me.tableloan.salaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsalaryNull()
            Me(Me.tableloan.salaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispayslip_deductionNull() As Boolean
            Return Me.IsNull(Me.tableloan.payslip_deductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpayslip_deductionNull()
            Me(Me.tableloan.payslip_deductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isservice_amountNull() As Boolean
            Return Me.IsNull(Me.tableloan.service_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setservice_amountNull()
            Me(Me.tableloan.service_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidtranNull() As Boolean
            Return Me.IsNull(Me.tableloan.idtranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidtranNull()
            Me(Me.tableloan.idtranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshare_amortNull() As Boolean
            Return Me.IsNull(Me.tableloan.share_amortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshare_amortNull()
            Me(Me.tableloan.share_amortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issavings_amortNull() As Boolean
            Return Me.IsNull(Me.tableloan.savings_amortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsavings_amortNull()
            Me(Me.tableloan.savings_amortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocNumberNull() As Boolean
            Return Me.IsNull(Me.tableloan.DocNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocNumberNull()
            Me(Me.tableloan.DocNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGLAccountCodeNull() As Boolean
            Return Me.IsNull(Me.tableloan.GLAccountCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGLAccountCodeNull()
            Me(Me.tableloan.GLAccountCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGLAccountSNameNull() As Boolean
            Return Me.IsNull(Me.tableloan.GLAccountSNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGLAccountSNameNull()
            Me(Me.tableloan.GLAccountSNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCodeNull() As Boolean
            Return Me.IsNull(Me.tableloan.ClientCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCodeNull()
            Me(Me.tableloan.ClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientNameNull() As Boolean
            Return Me.IsNull(Me.tableloan.ClientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientNameNull()
            Me(Me.tableloan.ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModeOfPaymentNull() As Boolean
            Return Me.IsNull(Me.tableloan.ModeOfPaymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModeOfPaymentNull()
            Me(Me.tableloan.ModeOfPaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoanBalanceCompNull() As Boolean
            Return Me.IsNull(Me.tableloan.LoanBalanceCompColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoanBalanceCompNull()
            Me(Me.tableloan.LoanBalanceCompColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmortCountCompNull() As Boolean
            Return Me.IsNull(Me.tableloan.AmortCountCompColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmortCountCompNull()
            Me(Me.tableloan.AmortCountCompColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class loanRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As loanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As loanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As loanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
