Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DisplayInsContractsDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DisplayInsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablecisa_inscontract As lanlafen_inscontractDataTable
    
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
            If (Not (ds.Tables("lanlafen_inscontract")) Is Nothing) Then
                MyBase.Tables.Add(New lanlafen_inscontractDataTable(ds.Tables("lanlafen_inscontract")))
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
    Public ReadOnly Property lanlafen_inscontract() As lanlafen_inscontractDataTable
        Get
            Return Me.tablecisa_inscontract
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
        Dim cln As DisplayInsContractsDataSet = CType(MyBase.Clone,DisplayInsContractsDataSet)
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
            If (Not (ds.Tables("lanlafen_inscontract")) Is Nothing) Then
                MyBase.Tables.Add(New lanlafen_inscontractDataTable(ds.Tables("lanlafen_inscontract")))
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
        Me.tablecisa_inscontract = CType(MyBase.Tables("lanlafen_inscontract"),lanlafen_inscontractDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecisa_inscontract) Is Nothing) Then
                Me.tablecisa_inscontract.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DisplayInsContractsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DisplayInsContractsDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecisa_inscontract = New lanlafen_inscontractDataTable()
        MyBase.Tables.Add(Me.tablecisa_inscontract)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecisa_inscontract() As Boolean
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
        Dim ds As DisplayInsContractsDataSet = New DisplayInsContractsDataSet()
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_inscontractDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_inscontractRow)
        
        Private columnidinscontract As Global.System.Data.DataColumn
        
        Private columnidloan As Global.System.Data.DataColumn
        
        Private columnidclient As Global.System.Data.DataColumn
        
        Private columnclient_code As Global.System.Data.DataColumn
        
        Private columnclient_name As Global.System.Data.DataColumn
        
        Private columnidgl4 As Global.System.Data.DataColumn
        
        Private columnloan_gl4_code As Global.System.Data.DataColumn
        
        Private columnloan_short_name As Global.System.Data.DataColumn
        
        Private columnRecordType As Global.System.Data.DataColumn
        
        Private columnProviderCode As Global.System.Data.DataColumn
        
        Private columnBranchCode As Global.System.Data.DataColumn
        
        Private columnContractRefDate As Global.System.Data.DataColumn
        
        Private columnProvSubjectNo As Global.System.Data.DataColumn
        
        Private columnidcirole As Global.System.Data.DataColumn
        
        Private columnProvContractNo As Global.System.Data.DataColumn
        
        Private columnidinstallmentcontracttype As Global.System.Data.DataColumn
        
        Private columnidcontractphase As Global.System.Data.DataColumn
        
        Private columnidcicontractstatus As Global.System.Data.DataColumn
        
        Private columnidcurrency As Global.System.Data.DataColumn
        
        Private columnidorigcurrency As Global.System.Data.DataColumn
        
        Private columnContractStartDate As Global.System.Data.DataColumn
        
        Private columnContractRequestDate As Global.System.Data.DataColumn
        
        Private columnContractEndPlannedDate As Global.System.Data.DataColumn
        
        Private columnContractEndActualDate As Global.System.Data.DataColumn
        
        Private columnLastPaymentDate As Global.System.Data.DataColumn
        
        Private columnidcireorgcredit As Global.System.Data.DataColumn
        
        Private columnidyesnoBoardResFlag As Global.System.Data.DataColumn
        
        Private columnFinancedAmount As Global.System.Data.DataColumn
        
        Private columnInstallmentsNumber As Global.System.Data.DataColumn
        
        Private columnidtxntype As Global.System.Data.DataColumn
        
        Private columnidcreditpurpose As Global.System.Data.DataColumn
        
        Private columnidpaymentperiodicity As Global.System.Data.DataColumn
        
        Private columnidpaymentmethod As Global.System.Data.DataColumn
        
        Private columnMonthlyPaymentAmount As Global.System.Data.DataColumn
        
        Private columnFirstPaymentDate As Global.System.Data.DataColumn
        
        Private columnLastPaymentAmount As Global.System.Data.DataColumn
        
        Private columnNextPaymentDate As Global.System.Data.DataColumn
        
        Private columnNextPaymentAmount As Global.System.Data.DataColumn
        
        Private columnOutstandingPaymentsNumber As Global.System.Data.DataColumn
        
        Private columnOutstandingBalance As Global.System.Data.DataColumn
        
        Private columnOverduePaymentsNumber As Global.System.Data.DataColumn
        
        Private columnOverduePaymentsAmount As Global.System.Data.DataColumn
        
        Private columnidoverduedays As Global.System.Data.DataColumn
        
        Private columnidgoodtype As Global.System.Data.DataColumn
        
        Private columnGoodValue As Global.System.Data.DataColumn
        
        Private columnidnewused As Global.System.Data.DataColumn
        
        Private columnGoodBrand As Global.System.Data.DataColumn
        
        Private columnManufacturingDate As Global.System.Data.DataColumn
        
        Private columnRegistrationNumber As Global.System.Data.DataColumn
        
        Private columnGT1ProvGuaranteeNo As Global.System.Data.DataColumn
        
        Private columnGT1ProvSubjectNoGuarantor As Global.System.Data.DataColumn
        
        Private columnGT1GuarantorName As Global.System.Data.DataColumn
        
        Private columnGT1GuaranteedAmount As Global.System.Data.DataColumn
        
        Private columnGT1idcurrencyGuarantee As Global.System.Data.DataColumn
        
        Private columnGT1ValidityStartDate As Global.System.Data.DataColumn
        
        Private columnGT1ValidityEndDate As Global.System.Data.DataColumn
        
        Private columnGT1idguaranteestype As Global.System.Data.DataColumn
        
        Private columnGT1AssetCode As Global.System.Data.DataColumn
        
        Private columnGT1AssetDescription As Global.System.Data.DataColumn
        
        Private columnGT1AssetLocation As Global.System.Data.DataColumn
        
        Private columnGT1AssetAppraisedValue As Global.System.Data.DataColumn
        
        Private columnGT1AssetRegistryExtLink As Global.System.Data.DataColumn
        
        Private columnGT1idgteecustomertype As Global.System.Data.DataColumn
        
        Private columnGT2ProvGuaranteeNo As Global.System.Data.DataColumn
        
        Private columnGT2ProvSubjectNoGuarantor As Global.System.Data.DataColumn
        
        Private columnGT2GuarantorName As Global.System.Data.DataColumn
        
        Private columnGT2GuaranteedAmount As Global.System.Data.DataColumn
        
        Private columnGT2idcurrencyGuarantee As Global.System.Data.DataColumn
        
        Private columnGT2ValidityStartDate As Global.System.Data.DataColumn
        
        Private columnGT2ValidityEndDate As Global.System.Data.DataColumn
        
        Private columnGT2idguaranteestype As Global.System.Data.DataColumn
        
        Private columnGT2AssetCode As Global.System.Data.DataColumn
        
        Private columnGT2AssetDescription As Global.System.Data.DataColumn
        
        Private columnGT2AssetLocation As Global.System.Data.DataColumn
        
        Private columnGT2AssetAppraisedValue As Global.System.Data.DataColumn
        
        Private columnGT2AssetRegistryExtLink As Global.System.Data.DataColumn
        
        Private columnGT2idgteecustomertype As Global.System.Data.DataColumn
        
        Private columnGT3ProvGuaranteeNo As Global.System.Data.DataColumn
        
        Private columnGT3ProvSubjectNoGuarantor As Global.System.Data.DataColumn
        
        Private columnGT3GuarantorName As Global.System.Data.DataColumn
        
        Private columnGT3GuaranteedAmount As Global.System.Data.DataColumn
        
        Private columnGT3idcurrencyGuarantee As Global.System.Data.DataColumn
        
        Private columnGT3ValidityStartDate As Global.System.Data.DataColumn
        
        Private columnGT3ValidityEndDate As Global.System.Data.DataColumn
        
        Private columnGT3idguaranteestype As Global.System.Data.DataColumn
        
        Private columnGT3AssetCode As Global.System.Data.DataColumn
        
        Private columnGT3AssetDescription As Global.System.Data.DataColumn
        
        Private columnGT3AssetLocation As Global.System.Data.DataColumn
        
        Private columnGT3AssetAppraisedValue As Global.System.Data.DataColumn
        
        Private columnGT3AssetRegistryExtLink As Global.System.Data.DataColumn
        
        Private columnGT3idgteecustomertype As Global.System.Data.DataColumn
        
        Private columnGT4ProvGuaranteeNo As Global.System.Data.DataColumn
        
        Private columnGT4ProvSubjectNoGuarantor As Global.System.Data.DataColumn
        
        Private columnGT4GuarantorName As Global.System.Data.DataColumn
        
        Private columnGT4GuaranteedAmount As Global.System.Data.DataColumn
        
        Private columnGT4idcurrencyGuarantee As Global.System.Data.DataColumn
        
        Private columnGT4ValidityStartDate As Global.System.Data.DataColumn
        
        Private columnGT4ValidityEndDate As Global.System.Data.DataColumn
        
        Private columnGT4idguaranteestype As Global.System.Data.DataColumn
        
        Private columnGT4AssetCode As Global.System.Data.DataColumn
        
        Private columnGT4AssetDescription As Global.System.Data.DataColumn
        
        Private columnGT4AssetLocation As Global.System.Data.DataColumn
        
        Private columnGT4AssetAppraisedValue As Global.System.Data.DataColumn
        
        Private columnGT4AssetRegistryExtLink As Global.System.Data.DataColumn
        
        Private columnGT4idgteecustomertype As Global.System.Data.DataColumn
        
        Private columnGT5ProvGuaranteeNo As Global.System.Data.DataColumn
        
        Private columnGT5ProvSubjectNoGuarantor As Global.System.Data.DataColumn
        
        Private columnGT5GuarantorName As Global.System.Data.DataColumn
        
        Private columnGT5GuaranteedAmount As Global.System.Data.DataColumn
        
        Private columnGT5idcurrencyGuarantee As Global.System.Data.DataColumn
        
        Private columnGT5ValidityStartDate As Global.System.Data.DataColumn
        
        Private columnGT5ValidityEndDate As Global.System.Data.DataColumn
        
        Private columnGT5idguaranteestype As Global.System.Data.DataColumn
        
        Private columnGT5AssetCode As Global.System.Data.DataColumn
        
        Private columnGT5AssetDescription As Global.System.Data.DataColumn
        
        Private columnGT5AssetLocation As Global.System.Data.DataColumn
        
        Private columnGT5AssetAppraisedValue As Global.System.Data.DataColumn
        
        Private columnGT5AssetRegistryExtLink As Global.System.Data.DataColumn
        
        Private columnGT5idgteecustomertype As Global.System.Data.DataColumn
        
        Private columnGT6ProvGuaranteeNo As Global.System.Data.DataColumn
        
        Private columnGT6ProvSubjectNoGuarantor As Global.System.Data.DataColumn
        
        Private columnGT6GuarantorName As Global.System.Data.DataColumn
        
        Private columnGT6GuaranteedAmount As Global.System.Data.DataColumn
        
        Private columnGT6idcurrencyGuarantee As Global.System.Data.DataColumn
        
        Private columnGT6ValidityStartDate As Global.System.Data.DataColumn
        
        Private columnGT6ValidityEndDate As Global.System.Data.DataColumn
        
        Private columnGT6idguaranteestype As Global.System.Data.DataColumn
        
        Private columnGT6AssetCode As Global.System.Data.DataColumn
        
        Private columnGT6AssetDescription As Global.System.Data.DataColumn
        
        Private columnGT6AssetLocation As Global.System.Data.DataColumn
        
        Private columnGT6AssetAppraisedValue As Global.System.Data.DataColumn
        
        Private columnGT6AssetRegistryExtLink As Global.System.Data.DataColumn
        
        Private columnGT6idgteecustomertype As Global.System.Data.DataColumn
        
        Private columnLS1ProvSubjectNoLink As Global.System.Data.DataColumn
        
        Private columnLS1idciroleSubject As Global.System.Data.DataColumn
        
        Private columnLS1NameLinkSubject As Global.System.Data.DataColumn
        
        Private columnLS2ProvSubjectNoLink As Global.System.Data.DataColumn
        
        Private columnLS2idciroleSubject As Global.System.Data.DataColumn
        
        Private columnLS2NameLinkSubject As Global.System.Data.DataColumn
        
        Private columnLS3ProvSubjectNoLink As Global.System.Data.DataColumn
        
        Private columnLS3idciroleSubject As Global.System.Data.DataColumn
        
        Private columnLS3NameLinkSubject As Global.System.Data.DataColumn
        
        Private columnLS4ProvSubjectNoLink As Global.System.Data.DataColumn
        
        Private columnLS4idciroleSubject As Global.System.Data.DataColumn
        
        Private columnLS4NameLinkSubject As Global.System.Data.DataColumn
        
        Private columnLS5ProvSubjectNoLink As Global.System.Data.DataColumn
        
        Private columnLS5idciroleSubject As Global.System.Data.DataColumn
        
        Private columnLS5NameLinkSubject As Global.System.Data.DataColumn
        
        Private columnLS6ProvSubjectNoLink As Global.System.Data.DataColumn
        
        Private columnLS6idciroleSubject As Global.System.Data.DataColumn
        
        Private columnLS6NameLinkSubject As Global.System.Data.DataColumn
        
        Private columnval_cirole As Global.System.Data.DataColumn
        
        Private columnval_instcontype As Global.System.Data.DataColumn
        
        Private columnval_contractphase As Global.System.Data.DataColumn
        
        Private columnval_cicontractstatus As Global.System.Data.DataColumn
        
        Private columnCurrencyValue1 As Global.System.Data.DataColumn
        
        Private columnCurrencyValue2 As Global.System.Data.DataColumn
        
        Private columnval_cireorgcredit As Global.System.Data.DataColumn
        
        Private columnval_yesno As Global.System.Data.DataColumn
        
        Private columnval_txntype As Global.System.Data.DataColumn
        
        Private columnval_creditpurpose As Global.System.Data.DataColumn
        
        Private columnval_paymentperiodicity As Global.System.Data.DataColumn
        
        Private columnval_paymentmethod As Global.System.Data.DataColumn
        
        Private columnval_overduedays As Global.System.Data.DataColumn
        
        Private columnval_goodtype As Global.System.Data.DataColumn
        
        Private columnval_newused As Global.System.Data.DataColumn
        
        Private columnCurrencyValue3 As Global.System.Data.DataColumn
        
        Private columnGuaranteeType1 As Global.System.Data.DataColumn
        
        Private columnGuaranteeCustType1 As Global.System.Data.DataColumn
        
        Private columnCurrencyValue4 As Global.System.Data.DataColumn
        
        Private columnGuaranteeType2 As Global.System.Data.DataColumn
        
        Private columnGuaranteeCustType2 As Global.System.Data.DataColumn
        
        Private columnCurrencyValue5 As Global.System.Data.DataColumn
        
        Private columnGuaranteeType3 As Global.System.Data.DataColumn
        
        Private columnGuaranteeCustType3 As Global.System.Data.DataColumn
        
        Private columnCurrencyValue6 As Global.System.Data.DataColumn
        
        Private columnGuaranteeType4 As Global.System.Data.DataColumn
        
        Private columnGuaranteeCustType4 As Global.System.Data.DataColumn
        
        Private columnCurrencyValue7 As Global.System.Data.DataColumn
        
        Private columnGuaranteeType5 As Global.System.Data.DataColumn
        
        Private columnGuaranteeCustType5 As Global.System.Data.DataColumn
        
        Private columnCurrencyValue8 As Global.System.Data.DataColumn
        
        Private columnGuaranteeType6 As Global.System.Data.DataColumn
        
        Private columnGuaranteeCustType6 As Global.System.Data.DataColumn
        
        Private columnLinkedSubjectRole1 As Global.System.Data.DataColumn
        
        Private columnLinkedSubjectRole2 As Global.System.Data.DataColumn
        
        Private columnLinkedSubjectRole3 As Global.System.Data.DataColumn
        
        Private columnLinkedSubjectRole4 As Global.System.Data.DataColumn
        
        Private columnLinkedSubjectRole5 As Global.System.Data.DataColumn
        
        Private columnLinkedSubjectRole6 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_inscontract"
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
        Public ReadOnly Property idinscontractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidinscontract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idloanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidloan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idclientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidclient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property client_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idgl4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidgl4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property loan_gl4_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnloan_gl4_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property loan_short_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnloan_short_name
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
        Public ReadOnly Property ContractRefDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractRefDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvSubjectNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvSubjectNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idciroleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcirole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvContractNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvContractNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idinstallmentcontracttypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidinstallmentcontracttype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcontractphaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcontractphase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcicontractstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcicontractstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idorigcurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidorigcurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContractStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContractRequestDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractRequestDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContractEndPlannedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractEndPlannedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContractEndActualDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractEndActualDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastPaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPaymentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcireorgcreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcireorgcredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idyesnoBoardResFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidyesnoBoardResFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FinancedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinancedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InstallmentsNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallmentsNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idtxntypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidtxntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcreditpurposeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcreditpurpose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idpaymentperiodicityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidpaymentperiodicity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idpaymentmethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidpaymentmethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonthlyPaymentAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthlyPaymentAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstPaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstPaymentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastPaymentAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPaymentAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NextPaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNextPaymentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NextPaymentAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNextPaymentAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutstandingPaymentsNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutstandingPaymentsNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutstandingBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutstandingBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OverduePaymentsNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverduePaymentsNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OverduePaymentsAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverduePaymentsAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idoverduedaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidoverduedays
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event lanlafen_inscontractRowChanging As lanlafen_inscontractRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event lanlafen_inscontractRowChanged As lanlafen_inscontractRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event lanlafen_inscontractRowDeleting As lanlafen_inscontractRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event lanlafen_inscontractRowDeleted As lanlafen_inscontractRowChangeEventHandler
        
    End Class
    
End Class
