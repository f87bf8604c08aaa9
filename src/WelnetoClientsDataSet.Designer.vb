Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("WelnetoClientsDataSet"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class WelnetoClientsDataSet
    Inherits Global.System.Data.DataSet

    Private tableclient As clientDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("client")) Is Nothing) Then
                MyBase.Tables.Add(New clientDataTable(ds.Tables("client")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property client() As clientDataTable
        Get
            Return Me.tableclient
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As WelnetoClientsDataSet = CType(MyBase.Clone, WelnetoClientsDataSet)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("client")) Is Nothing) Then
                MyBase.Tables.Add(New clientDataTable(ds.Tables("client")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableclient = CType(MyBase.Tables("client"), clientDataTable)
        If (initTable = True) Then
            If (Not (Me.tableclient) Is Nothing) Then
                Me.tableclient.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "WelnetoClientsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/WelnetoClientsDataSet.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableclient = New clientDataTable()
        MyBase.Tables.Add(Me.tableclient)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeclient() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As WelnetoClientsDataSet = New WelnetoClientsDataSet()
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Public Delegate Sub clientRowChangeEventHandler(ByVal sender As Object, ByVal e As clientRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class clientDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientRow)

        Private columnidclient As Global.System.Data.DataColumn

        Private columnidproject As Global.System.Data.DataColumn

        Private columnclient_code As Global.System.Data.DataColumn

        Private columnaccount_name As Global.System.Data.DataColumn

        Private columnclient_category As Global.System.Data.DataColumn

        Private columnhead_account As Global.System.Data.DataColumn

        Private columnemployee_id As Global.System.Data.DataColumn

        Private columnatm_number As Global.System.Data.DataColumn

        Private columnlastname As Global.System.Data.DataColumn

        Private columnfirstname As Global.System.Data.DataColumn

        Private columnmidname As Global.System.Data.DataColumn

        Private columnbirthdate As Global.System.Data.DataColumn

        Private columngender As Global.System.Data.DataColumn

        Private columncivilstatus As Global.System.Data.DataColumn

        Private columnspousename As Global.System.Data.DataColumn

        Private columneducation As Global.System.Data.DataColumn

        Private columnoccupation As Global.System.Data.DataColumn

        Private columnstreet As Global.System.Data.DataColumn

        Private columntown As Global.System.Data.DataColumn

        Private columncity As Global.System.Data.DataColumn

        Private columncountry As Global.System.Data.DataColumn

        Private columnzipcode As Global.System.Data.DataColumn

        Private columnbusinessname As Global.System.Data.DataColumn

        Private columnbusinesstype As Global.System.Data.DataColumn

        Private columnbusinessstreet As Global.System.Data.DataColumn

        Private columnbusinesstown As Global.System.Data.DataColumn

        Private columnbusinesscity As Global.System.Data.DataColumn

        Private columnbusinesscountry As Global.System.Data.DataColumn

        Private columnbusinesszipcode As Global.System.Data.DataColumn

        Private columnbusinesstelephone As Global.System.Data.DataColumn

        Private columnbusinessfax As Global.System.Data.DataColumn

        Private columntelephonehome As Global.System.Data.DataColumn

        Private columnmobilephone As Global.System.Data.DataColumn

        Private columnemail As Global.System.Data.DataColumn

        Private columnwithvehicle As Global.System.Data.DataColumn

        Private columnexclude As Global.System.Data.DataColumn

        Private columnidgroup_area As Global.System.Data.DataColumn

        Private columnidcluster As Global.System.Data.DataColumn

        Private columnidrank As Global.System.Data.DataColumn

        Private columnidusers As Global.System.Data.DataColumn

        Private columnmembership As Global.System.Data.DataColumn

        Private columnclosed As Global.System.Data.DataColumn

        Private columndate_created As Global.System.Data.DataColumn

        Private columnlast_update As Global.System.Data.DataColumn

        Private columnidclient_category As Global.System.Data.DataColumn

        Private columnidcivil_status As Global.System.Data.DataColumn

        Private columnidgender As Global.System.Data.DataColumn

        Private columnsupplier As Global.System.Data.DataColumn

        Private columnidclient_type As Global.System.Data.DataColumn

        Private columnidclient_branch As Global.System.Data.DataColumn

        Private columnincase_name As Global.System.Data.DataColumn

        Private columnincase_address As Global.System.Data.DataColumn

        Private columnincase_telephone As Global.System.Data.DataColumn

        Private columnincase_relation As Global.System.Data.DataColumn

        Private columnidno_tin As Global.System.Data.DataColumn

        Private columnidno_sss As Global.System.Data.DataColumn

        Private columnidno_passport As Global.System.Data.DataColumn

        Private columnin_good_standing As Global.System.Data.DataColumn

        Private columnvoting_right As Global.System.Data.DataColumn

        Private columnidbank_branch As Global.System.Data.DataColumn

        Private columndamayan_member As Global.System.Data.DataColumn

        Private columnsubscribed_capital As Global.System.Data.DataColumn

        Private columnpassword As Global.System.Data.DataColumn

        Private columndate_closed As Global.System.Data.DataColumn

        Private columndate_change_status As Global.System.Data.DataColumn

        Private columnidcollector As Global.System.Data.DataColumn

        Private columnClientCategoryName As Global.System.Data.DataColumn

        Private columnCivilStatusName As Global.System.Data.DataColumn

        Private columnGenderName As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "client"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idclientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidclient
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idprojectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidproject
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property client_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_code
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property account_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccount_name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property client_categoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_category
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property head_accountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhead_account
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property employee_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemployee_id
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property atm_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatm_number
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property lastnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlastname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property firstnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirstname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property midnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmidname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property birthdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbirthdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property genderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngender
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property civilstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncivilstatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property spousenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspousename
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property educationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneducation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property occupationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoccupation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property streetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstreet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property townColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntown
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property countryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property zipcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzipcode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property businessnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbusinessname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property businesstypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbusinesstype
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property businessstreetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbusinessstreet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property businesstownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbusinesstown
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property businesscityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbusinesscity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property businesscountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbusinesscountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property businesszipcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbusinesszipcode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property businesstelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbusinesstelephone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property businessfaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbusinessfax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property telephonehomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelephonehome
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property mobilephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmobilephone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property withvehicleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwithvehicle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property excludeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexclude
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idgroup_areaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidgroup_area
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idclusterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcluster
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idrankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidrank
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idusersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidusers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property membershipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmembership
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property closedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclosed
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property date_createdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_created
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property last_updateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlast_update
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idclient_categoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidclient_category
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idcivil_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcivil_status
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idgenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidgender
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property supplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupplier
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idclient_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidclient_type
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idclient_branchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidclient_branch
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property incase_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincase_name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property incase_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincase_address
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property incase_telephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincase_telephone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property incase_relationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnincase_relation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idno_tinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidno_tin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idno_sssColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidno_sss
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idno_passportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidno_passport
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property in_good_standingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnin_good_standing
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property voting_rightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoting_right
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idbank_branchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidbank_branch
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property damayan_memberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndamayan_member
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property subscribed_capitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubscribed_capital
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property passwordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassword
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property date_closedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_closed
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property date_change_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_change_status
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idcollectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcollector
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ClientCategoryNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientCategoryName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CivilStatusNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCivilStatusName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenderName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As clientRow
            Get
                Return CType(Me.Rows(index), clientRow)
            End Get
        End Property

        Public Event clientRowChanging As clientRowChangeEventHandler

        Public Event clientRowChanged As clientRowChangeEventHandler

        Public Event clientRowDeleting As clientRowChangeEventHandler

        Public Event clientRowDeleted As clientRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddclientRow(ByVal row As clientRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddclientRow( _
                    ByVal idclient As UInt32, _
                    ByVal idproject As SByte, _
                    ByVal client_code As String, _
                    ByVal account_name As String, _
                    ByVal client_category As String, _
                    ByVal head_account As UInt32, _
                    ByVal employee_id As String, _
                    ByVal atm_number As String, _
                    ByVal lastname As String, _
                    ByVal firstname As String, _
                    ByVal midname As String, _
                    ByVal birthdate As Date, _
                    ByVal gender As String, _
                    ByVal civilstatus As String, _
                    ByVal spousename As String, _
                    ByVal education As String, _
                    ByVal occupation As String, _
                    ByVal street As String, _
                    ByVal town As String, _
                    ByVal city As String, _
                    ByVal country As String, _
                    ByVal zipcode As String, _
                    ByVal businessname As String, _
                    ByVal businesstype As String, _
                    ByVal businessstreet As String, _
                    ByVal businesstown As String, _
                    ByVal businesscity As String, _
                    ByVal businesscountry As String, _
                    ByVal businesszipcode As String, _
                    ByVal businesstelephone As String, _
                    ByVal businessfax As String, _
                    ByVal telephonehome As String, _
                    ByVal mobilephone As String, _
                    ByVal email As String, _
                    ByVal withvehicle As Boolean, _
                    ByVal exclude As Boolean, _
                    ByVal idgroup_area As UInt32, _
                    ByVal idcluster As UInt32, _
                    ByVal idrank As UInt32, _
                    ByVal idusers As UInt16, _
                    ByVal membership As Date, _
                    ByVal closed As Boolean, _
                    ByVal date_created As Date, _
                    ByVal last_update As Date, _
                    ByVal idclient_category As UInt32, _
                    ByVal idcivil_status As UInt32, _
                    ByVal idgender As UInt32, _
                    ByVal supplier As Boolean, _
                    ByVal idclient_type As UInt32, _
                    ByVal idclient_branch As UInt32, _
                    ByVal incase_name As String, _
                    ByVal incase_address As String, _
                    ByVal incase_telephone As String, _
                    ByVal incase_relation As String, _
                    ByVal idno_tin As String, _
                    ByVal idno_sss As String, _
                    ByVal idno_passport As String, _
                    ByVal in_good_standing As String, _
                    ByVal voting_right As String, _
                    ByVal idbank_branch As UInt32, _
                    ByVal damayan_member As Boolean, _
                    ByVal subscribed_capital As Decimal, _
                    ByVal password As String, _
                    ByVal date_closed As Date, _
                    ByVal date_change_status As Date, _
                    ByVal idcollector As UInt32, _
                    ByVal ClientCategoryName As String, _
                    ByVal CivilStatusName As String, _
                    ByVal GenderName As String) As clientRow
            Dim rowclientRow As clientRow = CType(Me.NewRow, clientRow)
            Dim columnValuesArray() As Object = New Object() {idclient, idproject, client_code, account_name, client_category, head_account, employee_id, atm_number, lastname, firstname, midname, birthdate, gender, civilstatus, spousename, education, occupation, street, town, city, country, zipcode, businessname, businesstype, businessstreet, businesstown, businesscity, businesscountry, businesszipcode, businesstelephone, businessfax, telephonehome, mobilephone, email, withvehicle, exclude, idgroup_area, idcluster, idrank, idusers, membership, closed, date_created, last_update, idclient_category, idcivil_status, idgender, supplier, idclient_type, idclient_branch, incase_name, incase_address, incase_telephone, incase_relation, idno_tin, idno_sss, idno_passport, in_good_standing, voting_right, idbank_branch, damayan_member, subscribed_capital, password, date_closed, date_change_status, idcollector, ClientCategoryName, CivilStatusName, GenderName}
            rowclientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowclientRow)
            Return rowclientRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByidclient(ByVal idclient As UInt32) As clientRow
            Return CType(Me.Rows.Find(New Object() {idclient}), clientRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As clientDataTable = CType(MyBase.Clone, clientDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New clientDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnidclient = MyBase.Columns("idclient")
            Me.columnidproject = MyBase.Columns("idproject")
            Me.columnclient_code = MyBase.Columns("client_code")
            Me.columnaccount_name = MyBase.Columns("account_name")
            Me.columnclient_category = MyBase.Columns("client_category")
            Me.columnhead_account = MyBase.Columns("head_account")
            Me.columnemployee_id = MyBase.Columns("employee_id")
            Me.columnatm_number = MyBase.Columns("atm_number")
            Me.columnlastname = MyBase.Columns("lastname")
            Me.columnfirstname = MyBase.Columns("firstname")
            Me.columnmidname = MyBase.Columns("midname")
            Me.columnbirthdate = MyBase.Columns("birthdate")
            Me.columngender = MyBase.Columns("gender")
            Me.columncivilstatus = MyBase.Columns("civilstatus")
            Me.columnspousename = MyBase.Columns("spousename")
            Me.columneducation = MyBase.Columns("education")
            Me.columnoccupation = MyBase.Columns("occupation")
            Me.columnstreet = MyBase.Columns("street")
            Me.columntown = MyBase.Columns("town")
            Me.columncity = MyBase.Columns("city")
            Me.columncountry = MyBase.Columns("country")
            Me.columnzipcode = MyBase.Columns("zipcode")
            Me.columnbusinessname = MyBase.Columns("businessname")
            Me.columnbusinesstype = MyBase.Columns("businesstype")
            Me.columnbusinessstreet = MyBase.Columns("businessstreet")
            Me.columnbusinesstown = MyBase.Columns("businesstown")
            Me.columnbusinesscity = MyBase.Columns("businesscity")
            Me.columnbusinesscountry = MyBase.Columns("businesscountry")
            Me.columnbusinesszipcode = MyBase.Columns("businesszipcode")
            Me.columnbusinesstelephone = MyBase.Columns("businesstelephone")
            Me.columnbusinessfax = MyBase.Columns("businessfax")
            Me.columntelephonehome = MyBase.Columns("telephonehome")
            Me.columnmobilephone = MyBase.Columns("mobilephone")
            Me.columnemail = MyBase.Columns("email")
            Me.columnwithvehicle = MyBase.Columns("withvehicle")
            Me.columnexclude = MyBase.Columns("exclude")
            Me.columnidgroup_area = MyBase.Columns("idgroup_area")
            Me.columnidcluster = MyBase.Columns("idcluster")
            Me.columnidrank = MyBase.Columns("idrank")
            Me.columnidusers = MyBase.Columns("idusers")
            Me.columnmembership = MyBase.Columns("membership")
            Me.columnclosed = MyBase.Columns("closed")
            Me.columndate_created = MyBase.Columns("date_created")
            Me.columnlast_update = MyBase.Columns("last_update")
            Me.columnidclient_category = MyBase.Columns("idclient_category")
            Me.columnidcivil_status = MyBase.Columns("idcivil_status")
            Me.columnidgender = MyBase.Columns("idgender")
            Me.columnsupplier = MyBase.Columns("supplier")
            Me.columnidclient_type = MyBase.Columns("idclient_type")
            Me.columnidclient_branch = MyBase.Columns("idclient_branch")
            Me.columnincase_name = MyBase.Columns("incase_name")
            Me.columnincase_address = MyBase.Columns("incase_address")
            Me.columnincase_telephone = MyBase.Columns("incase_telephone")
            Me.columnincase_relation = MyBase.Columns("incase_relation")
            Me.columnidno_tin = MyBase.Columns("idno_tin")
            Me.columnidno_sss = MyBase.Columns("idno_sss")
            Me.columnidno_passport = MyBase.Columns("idno_passport")
            Me.columnin_good_standing = MyBase.Columns("in_good_standing")
            Me.columnvoting_right = MyBase.Columns("voting_right")
            Me.columnidbank_branch = MyBase.Columns("idbank_branch")
            Me.columndamayan_member = MyBase.Columns("damayan_member")
            Me.columnsubscribed_capital = MyBase.Columns("subscribed_capital")
            Me.columnpassword = MyBase.Columns("password")
            Me.columndate_closed = MyBase.Columns("date_closed")
            Me.columndate_change_status = MyBase.Columns("date_change_status")
            Me.columnidcollector = MyBase.Columns("idcollector")
            Me.columnClientCategoryName = MyBase.Columns("ClientCategoryName")
            Me.columnCivilStatusName = MyBase.Columns("CivilStatusName")
            Me.columnGenderName = MyBase.Columns("GenderName")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnidclient = New Global.System.Data.DataColumn("idclient", GetType(UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidclient)
            Me.columnidproject = New Global.System.Data.DataColumn("idproject", GetType(SByte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidproject)
            Me.columnclient_code = New Global.System.Data.DataColumn("client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_code)
            Me.columnaccount_name = New Global.System.Data.DataColumn("account_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccount_name)
            Me.columnclient_category = New Global.System.Data.DataColumn("client_category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_category)
            Me.columnhead_account = New Global.System.Data.DataColumn("head_account", GetType(UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhead_account)
            Me.columnemployee_id = New Global.System.Data.DataColumn("employee_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployee_id)
            Me.columnatm_number = New Global.System.Data.DataColumn("atm_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatm_number)
            Me.columnlastname = New Global.System.Data.DataColumn("lastname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlastname)
            Me.columnfirstname = New Global.System.Data.DataColumn("firstname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirstname)
            Me.columnmidname = New Global.System.Data.DataColumn("midname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmidname)
            Me.columnbirthdate = New Global.System.Data.DataColumn("birthdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbirthdate)
            Me.columngender = New Global.System.Data.DataColumn("gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngender)
            Me.columncivilstatus = New Global.System.Data.DataColumn("civilstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncivilstatus)
            Me.columnspousename = New Global.System.Data.DataColumn("spousename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspousename)
            Me.columneducation = New Global.System.Data.DataColumn("education", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneducation)
            Me.columnoccupation = New Global.System.Data.DataColumn("occupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoccupation)
            Me.columnstreet = New Global.System.Data.DataColumn("street", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstreet)
            Me.columntown = New Global.System.Data.DataColumn("town", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntown)
            Me.columncity = New Global.System.Data.DataColumn("city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity)
            Me.columncountry = New Global.System.Data.DataColumn("country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry)
            Me.columnzipcode = New Global.System.Data.DataColumn("zipcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzipcode)
            Me.columnbusinessname = New Global.System.Data.DataColumn("businessname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusinessname)
            Me.columnbusinesstype = New Global.System.Data.DataColumn("businesstype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusinesstype)
            Me.columnbusinessstreet = New Global.System.Data.DataColumn("businessstreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusinessstreet)
            Me.columnbusinesstown = New Global.System.Data.DataColumn("businesstown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusinesstown)
            Me.columnbusinesscity = New Global.System.Data.DataColumn("businesscity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusinesscity)
            Me.columnbusinesscountry = New Global.System.Data.DataColumn("businesscountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusinesscountry)
            Me.columnbusinesszipcode = New Global.System.Data.DataColumn("businesszipcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusinesszipcode)
            Me.columnbusinesstelephone = New Global.System.Data.DataColumn("businesstelephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusinesstelephone)
            Me.columnbusinessfax = New Global.System.Data.DataColumn("businessfax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusinessfax)
            Me.columntelephonehome = New Global.System.Data.DataColumn("telephonehome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelephonehome)
            Me.columnmobilephone = New Global.System.Data.DataColumn("mobilephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmobilephone)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnwithvehicle = New Global.System.Data.DataColumn("withvehicle", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwithvehicle)
            Me.columnexclude = New Global.System.Data.DataColumn("exclude", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexclude)
            Me.columnidgroup_area = New Global.System.Data.DataColumn("idgroup_area", GetType(UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidgroup_area)
            Me.columnidcluster = New Global.System.Data.DataColumn("idcluster", GetType(UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcluster)
            Me.columnidrank = New Global.System.Data.DataColumn("idrank", GetType(UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidrank)
            Me.columnidusers = New Global.System.Data.DataColumn("idusers", GetType(UInt16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidusers)
            Me.columnmembership = New Global.System.Data.DataColumn("membership", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmembership)
            Me.columnclosed = New Global.System.Data.DataColumn("closed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclosed)
            Me.columndate_created = New Global.System.Data.DataColumn("date_created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_created)
            Me.columnlast_update = New Global.System.Data.DataColumn("last_update", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_update)
            Me.columnidclient_category = New Global.System.Data.DataColumn("idclient_category", GetType(UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidclient_category)
            Me.columnidcivil_status = New Global.System.Data.DataColumn("idcivil_status", GetType(UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcivil_status)
            Me.columnidgender = New Global.System.Data.DataColumn("idgender", GetType(UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidgender)
            Me.columnsupplier = New Global.System.Data.DataColumn("supplier", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupplier)
            Me.columnidclient_type = New Global.System.Data.DataColumn("idclient_type", GetType(UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidclient_type)
            Me.columnidclient_branch = New Global.System.Data.DataColumn("idclient_branch", GetType(UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidclient_branch)
            Me.columnincase_name = New Global.System.Data.DataColumn("incase_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincase_name)
            Me.columnincase_address = New Global.System.Data.DataColumn("incase_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincase_address)
            Me.columnincase_telephone = New Global.System.Data.DataColumn("incase_telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincase_telephone)
            Me.columnincase_relation = New Global.System.Data.DataColumn("incase_relation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincase_relation)
            Me.columnidno_tin = New Global.System.Data.DataColumn("idno_tin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidno_tin)
            Me.columnidno_sss = New Global.System.Data.DataColumn("idno_sss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidno_sss)
            Me.columnidno_passport = New Global.System.Data.DataColumn("idno_passport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidno_passport)
            Me.columnin_good_standing = New Global.System.Data.DataColumn("in_good_standing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnin_good_standing)
            Me.columnvoting_right = New Global.System.Data.DataColumn("voting_right", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoting_right)
            Me.columnidbank_branch = New Global.System.Data.DataColumn("idbank_branch", GetType(UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbank_branch)
            Me.columndamayan_member = New Global.System.Data.DataColumn("damayan_member", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndamayan_member)
            Me.columnsubscribed_capital = New Global.System.Data.DataColumn("subscribed_capital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubscribed_capital)
            Me.columnpassword = New Global.System.Data.DataColumn("password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassword)
            Me.columndate_closed = New Global.System.Data.DataColumn("date_closed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_closed)
            Me.columndate_change_status = New Global.System.Data.DataColumn("date_change_status", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_change_status)
            Me.columnidcollector = New Global.System.Data.DataColumn("idcollector", GetType(UInt32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcollector)
            Me.columnClientCategoryName = New Global.System.Data.DataColumn("ClientCategoryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCategoryName)
            Me.columnCivilStatusName = New Global.System.Data.DataColumn("CivilStatusName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCivilStatusName)
            Me.columnGenderName = New Global.System.Data.DataColumn("GenderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenderName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidclient}, True))
            Me.columnidclient.AllowDBNull = False
            Me.columnidclient.Unique = True
            Me.columnidproject.AllowDBNull = False
            Me.columnclient_code.AllowDBNull = False
            Me.columnclient_code.MaxLength = 20
            Me.columnaccount_name.AllowDBNull = False
            Me.columnaccount_name.MaxLength = 60
            Me.columnclient_category.MaxLength = 11
            Me.columnemployee_id.MaxLength = 20
            Me.columnatm_number.MaxLength = 16
            Me.columnlastname.MaxLength = 30
            Me.columnfirstname.MaxLength = 30
            Me.columnmidname.MaxLength = 30
            Me.columngender.MaxLength = 6
            Me.columncivilstatus.MaxLength = 9
            Me.columnspousename.MaxLength = 45
            Me.columneducation.MaxLength = 30
            Me.columnoccupation.MaxLength = 30
            Me.columnstreet.MaxLength = 30
            Me.columntown.MaxLength = 30
            Me.columncity.MaxLength = 30
            Me.columncountry.MaxLength = 30
            Me.columnzipcode.MaxLength = 10
            Me.columnbusinessname.MaxLength = 30
            Me.columnbusinesstype.MaxLength = 30
            Me.columnbusinessstreet.MaxLength = 30
            Me.columnbusinesstown.MaxLength = 30
            Me.columnbusinesscity.MaxLength = 30
            Me.columnbusinesscountry.MaxLength = 30
            Me.columnbusinesszipcode.MaxLength = 10
            Me.columnbusinesstelephone.MaxLength = 30
            Me.columnbusinessfax.MaxLength = 30
            Me.columntelephonehome.MaxLength = 30
            Me.columnmobilephone.MaxLength = 30
            Me.columnemail.MaxLength = 30
            Me.columnlast_update.AllowDBNull = False
            Me.columnincase_name.MaxLength = 45
            Me.columnincase_address.MaxLength = 45
            Me.columnincase_telephone.MaxLength = 45
            Me.columnincase_relation.MaxLength = 45
            Me.columnidno_tin.MaxLength = 45
            Me.columnidno_sss.MaxLength = 45
            Me.columnidno_passport.MaxLength = 45
            Me.columnin_good_standing.MaxLength = 45
            Me.columnvoting_right.MaxLength = 45
            Me.columndamayan_member.AllowDBNull = False
            Me.columnsubscribed_capital.AllowDBNull = False
            Me.columnpassword.MaxLength = 20
            Me.columnClientCategoryName.MaxLength = 45
            Me.columnCivilStatusName.MaxLength = 45
            Me.columnGenderName.MaxLength = 45
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewclientRow() As clientRow
            Return CType(Me.NewRow, clientRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New clientRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(clientRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.clientRowChangedEvent) Is Nothing) Then
                RaiseEvent clientRowChanged(Me, New clientRowChangeEvent(CType(e.Row, clientRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.clientRowChangingEvent) Is Nothing) Then
                RaiseEvent clientRowChanging(Me, New clientRowChangeEvent(CType(e.Row, clientRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.clientRowDeletedEvent) Is Nothing) Then
                RaiseEvent clientRowDeleted(Me, New clientRowChangeEvent(CType(e.Row, clientRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.clientRowDeletingEvent) Is Nothing) Then
                RaiseEvent clientRowDeleting(Me, New clientRowChangeEvent(CType(e.Row, clientRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveclientRow(ByVal row As clientRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As WelnetoClientsDataSet = New WelnetoClientsDataSet()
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
            attribute2.FixedValue = "clientDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    Partial Public Class clientRow
        Inherits Global.System.Data.DataRow

        Private tableclient As clientDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclient = CType(Me.Table, clientDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idclient() As UInt32
            Get
                Return CType(Me(Me.tableclient.idclientColumn), UInt32)
            End Get
            Set(ByVal value As UInt32)
                Me(Me.tableclient.idclientColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idproject() As SByte
            Get
                Return CType(Me(Me.tableclient.idprojectColumn), SByte)
            End Get
            Set(ByVal value As SByte)
                Me(Me.tableclient.idprojectColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property client_code() As String
            Get
                Return CType(Me(Me.tableclient.client_codeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.client_codeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property account_name() As String
            Get
                Return CType(Me(Me.tableclient.account_nameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.account_nameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property client_category() As String
            Get
                If Me.Isclient_categoryNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.client_categoryColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.client_categoryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property head_account() As UInt32
            Get
                Try
                    Return CType(Me(Me.tableclient.head_accountColumn), UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'head_account' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As UInt32)
                Me(Me.tableclient.head_accountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property employee_id() As String
            Get
                If Me.Isemployee_idNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.employee_idColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.employee_idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property atm_number() As String
            Get
                If Me.Isatm_numberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.atm_numberColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.atm_numberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property lastname() As String
            Get
                If Me.IslastnameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.lastnameColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.lastnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property firstname() As String
            Get
                If Me.IsfirstnameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.firstnameColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.firstnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property midname() As String
            Get
                If Me.IsmidnameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.midnameColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.midnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property birthdate() As Date
            Get
                Try
                    Return CType(Me(Me.tableclient.birthdateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'birthdate' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableclient.birthdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property gender() As String
            Get
                If Me.IsgenderNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.genderColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.genderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property civilstatus() As String
            Get
                If Me.IscivilstatusNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.civilstatusColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.civilstatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property spousename() As String
            Get
                If Me.IsspousenameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.spousenameColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.spousenameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property education() As String
            Get
                If Me.IseducationNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.educationColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.educationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property occupation() As String
            Get
                If Me.IsoccupationNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.occupationColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.occupationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property street() As String
            Get
                If Me.IsstreetNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.streetColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.streetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property town() As String
            Get
                If Me.IstownNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.townColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.townColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property city() As String
            Get
                If Me.IscityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.cityColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.cityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property country() As String
            Get
                If Me.IscountryNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.countryColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.countryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property zipcode() As String
            Get
                If Me.IszipcodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.zipcodeColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.zipcodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property businessname() As String
            Get
                If Me.IsbusinessnameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.businessnameColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.businessnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property businesstype() As String
            Get
                If Me.IsbusinesstypeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.businesstypeColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.businesstypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property businessstreet() As String
            Get
                If Me.IsbusinessstreetNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.businessstreetColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.businessstreetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property businesstown() As String
            Get
                If Me.IsbusinesstownNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.businesstownColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.businesstownColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property businesscity() As String
            Get
                If Me.IsbusinesscityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.businesscityColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.businesscityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property businesscountry() As String
            Get
                If Me.IsbusinesscountryNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.businesscountryColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.businesscountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property businesszipcode() As String
            Get
                If Me.IsbusinesszipcodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.businesszipcodeColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.businesszipcodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property businesstelephone() As String
            Get
                If Me.IsbusinesstelephoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.businesstelephoneColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.businesstelephoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property businessfax() As String
            Get
                If Me.IsbusinessfaxNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.businessfaxColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.businessfaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property telephonehome() As String
            Get
                If Me.IstelephonehomeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.telephonehomeColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.telephonehomeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mobilephone() As String
            Get
                If Me.IsmobilephoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.mobilephoneColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.mobilephoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property email() As String
            Get
                If Me.IsemailNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.emailColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.emailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property withvehicle() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableclient.withvehicleColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'withvehicle' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableclient.withvehicleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property exclude() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableclient.excludeColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exclude' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableclient.excludeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idgroup_area() As UInt32
            Get
                Try
                    Return CType(Me(Me.tableclient.idgroup_areaColumn), UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idgroup_area' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As UInt32)
                Me(Me.tableclient.idgroup_areaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idcluster() As UInt32
            Get
                Try
                    Return CType(Me(Me.tableclient.idclusterColumn), UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcluster' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As UInt32)
                Me(Me.tableclient.idclusterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idrank() As UInt32
            Get
                Try
                    Return CType(Me(Me.tableclient.idrankColumn), UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idrank' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As UInt32)
                Me(Me.tableclient.idrankColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idusers() As UInt16
            Get
                Try
                    Return CType(Me(Me.tableclient.idusersColumn), UInt16)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idusers' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As UInt16)
                Me(Me.tableclient.idusersColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property membership() As Date
            Get
                Try
                    Return CType(Me(Me.tableclient.membershipColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'membership' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableclient.membershipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property closed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableclient.closedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'closed' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableclient.closedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property date_created() As Date
            Get
                Try
                    Return CType(Me(Me.tableclient.date_createdColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_created' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableclient.date_createdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property last_update() As Date
            Get
                Return CType(Me(Me.tableclient.last_updateColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableclient.last_updateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idclient_category() As UInt32
            Get
                Try
                    Return CType(Me(Me.tableclient.idclient_categoryColumn), UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idclient_category' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As UInt32)
                Me(Me.tableclient.idclient_categoryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idcivil_status() As UInt32
            Get
                Try
                    Return CType(Me(Me.tableclient.idcivil_statusColumn), UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcivil_status' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As UInt32)
                Me(Me.tableclient.idcivil_statusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idgender() As UInt32
            Get
                Try
                    Return CType(Me(Me.tableclient.idgenderColumn), UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idgender' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As UInt32)
                Me(Me.tableclient.idgenderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property supplier() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableclient.supplierColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supplier' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableclient.supplierColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idclient_type() As UInt32
            Get
                Try
                    Return CType(Me(Me.tableclient.idclient_typeColumn), UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idclient_type' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As UInt32)
                Me(Me.tableclient.idclient_typeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idclient_branch() As UInt32
            Get
                Try
                    Return CType(Me(Me.tableclient.idclient_branchColumn), UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idclient_branch' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As UInt32)
                Me(Me.tableclient.idclient_branchColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property incase_name() As String
            Get
                If Me.Isincase_nameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.incase_nameColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.incase_nameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property incase_address() As String
            Get
                If Me.Isincase_addressNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.incase_addressColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.incase_addressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property incase_telephone() As String
            Get
                If Me.Isincase_telephoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.incase_telephoneColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.incase_telephoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property incase_relation() As String
            Get
                If Me.Isincase_relationNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.incase_relationColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.incase_relationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idno_tin() As String
            Get
                If Me.Isidno_tinNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.idno_tinColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.idno_tinColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idno_sss() As String
            Get
                If Me.Isidno_sssNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.idno_sssColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.idno_sssColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idno_passport() As String
            Get
                If Me.Isidno_passportNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.idno_passportColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.idno_passportColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property in_good_standing() As String
            Get
                If Me.Isin_good_standingNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.in_good_standingColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.in_good_standingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property voting_right() As String
            Get
                If Me.Isvoting_rightNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableclient.voting_rightColumn), String)
                End If
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.voting_rightColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idbank_branch() As UInt32
            Get
                Try
                    Return CType(Me(Me.tableclient.idbank_branchColumn), UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idbank_branch' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As UInt32)
                Me(Me.tableclient.idbank_branchColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property damayan_member() As Boolean
            Get
                Return CType(Me(Me.tableclient.damayan_memberColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableclient.damayan_memberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property subscribed_capital() As Decimal
            Get
                Return CType(Me(Me.tableclient.subscribed_capitalColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableclient.subscribed_capitalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property password() As String
            Get
                Try
                    Return CType(Me(Me.tableclient.passwordColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'password' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.passwordColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property date_closed() As Date
            Get
                Try
                    Return CType(Me(Me.tableclient.date_closedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_closed' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableclient.date_closedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property date_change_status() As Date
            Get
                Try
                    Return CType(Me(Me.tableclient.date_change_statusColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_change_status' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableclient.date_change_statusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property idcollector() As UInt32
            Get
                Try
                    Return CType(Me(Me.tableclient.idcollectorColumn), UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcollector' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As UInt32)
                Me(Me.tableclient.idcollectorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClientCategoryName() As String
            Get
                Try
                    Return CType(Me(Me.tableclient.ClientCategoryNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCategoryName' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.ClientCategoryNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CivilStatusName() As String
            Get
                Try
                    Return CType(Me(Me.tableclient.CivilStatusNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CivilStatusName' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.CivilStatusNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GenderName() As String
            Get
                Try
                    Return CType(Me(Me.tableclient.GenderNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenderName' in table 'client' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableclient.GenderNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isclient_categoryNull() As Boolean
            Return Me.IsNull(Me.tableclient.client_categoryColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setclient_categoryNull()
            Me(Me.tableclient.client_categoryColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ishead_accountNull() As Boolean
            Return Me.IsNull(Me.tableclient.head_accountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Sethead_accountNull()
            Me(Me.tableclient.head_accountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isemployee_idNull() As Boolean
            Return Me.IsNull(Me.tableclient.employee_idColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setemployee_idNull()
            Me(Me.tableclient.employee_idColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isatm_numberNull() As Boolean
            Return Me.IsNull(Me.tableclient.atm_numberColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setatm_numberNull()
            Me(Me.tableclient.atm_numberColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IslastnameNull() As Boolean
            Return Me.IsNull(Me.tableclient.lastnameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetlastnameNull()
            Me(Me.tableclient.lastnameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfirstnameNull() As Boolean
            Return Me.IsNull(Me.tableclient.firstnameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfirstnameNull()
            Me(Me.tableclient.firstnameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmidnameNull() As Boolean
            Return Me.IsNull(Me.tableclient.midnameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmidnameNull()
            Me(Me.tableclient.midnameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbirthdateNull() As Boolean
            Return Me.IsNull(Me.tableclient.birthdateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbirthdateNull()
            Me(Me.tableclient.birthdateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsgenderNull() As Boolean
            Return Me.IsNull(Me.tableclient.genderColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetgenderNull()
            Me(Me.tableclient.genderColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscivilstatusNull() As Boolean
            Return Me.IsNull(Me.tableclient.civilstatusColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcivilstatusNull()
            Me(Me.tableclient.civilstatusColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsspousenameNull() As Boolean
            Return Me.IsNull(Me.tableclient.spousenameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetspousenameNull()
            Me(Me.tableclient.spousenameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IseducationNull() As Boolean
            Return Me.IsNull(Me.tableclient.educationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeteducationNull()
            Me(Me.tableclient.educationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsoccupationNull() As Boolean
            Return Me.IsNull(Me.tableclient.occupationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetoccupationNull()
            Me(Me.tableclient.occupationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsstreetNull() As Boolean
            Return Me.IsNull(Me.tableclient.streetColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetstreetNull()
            Me(Me.tableclient.streetColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstownNull() As Boolean
            Return Me.IsNull(Me.tableclient.townColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettownNull()
            Me(Me.tableclient.townColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscityNull() As Boolean
            Return Me.IsNull(Me.tableclient.cityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcityNull()
            Me(Me.tableclient.cityColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IscountryNull() As Boolean
            Return Me.IsNull(Me.tableclient.countryColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetcountryNull()
            Me(Me.tableclient.countryColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IszipcodeNull() As Boolean
            Return Me.IsNull(Me.tableclient.zipcodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetzipcodeNull()
            Me(Me.tableclient.zipcodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbusinessnameNull() As Boolean
            Return Me.IsNull(Me.tableclient.businessnameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbusinessnameNull()
            Me(Me.tableclient.businessnameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbusinesstypeNull() As Boolean
            Return Me.IsNull(Me.tableclient.businesstypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbusinesstypeNull()
            Me(Me.tableclient.businesstypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbusinessstreetNull() As Boolean
            Return Me.IsNull(Me.tableclient.businessstreetColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbusinessstreetNull()
            Me(Me.tableclient.businessstreetColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbusinesstownNull() As Boolean
            Return Me.IsNull(Me.tableclient.businesstownColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbusinesstownNull()
            Me(Me.tableclient.businesstownColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbusinesscityNull() As Boolean
            Return Me.IsNull(Me.tableclient.businesscityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbusinesscityNull()
            Me(Me.tableclient.businesscityColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbusinesscountryNull() As Boolean
            Return Me.IsNull(Me.tableclient.businesscountryColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbusinesscountryNull()
            Me(Me.tableclient.businesscountryColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbusinesszipcodeNull() As Boolean
            Return Me.IsNull(Me.tableclient.businesszipcodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbusinesszipcodeNull()
            Me(Me.tableclient.businesszipcodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbusinesstelephoneNull() As Boolean
            Return Me.IsNull(Me.tableclient.businesstelephoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbusinesstelephoneNull()
            Me(Me.tableclient.businesstelephoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbusinessfaxNull() As Boolean
            Return Me.IsNull(Me.tableclient.businessfaxColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbusinessfaxNull()
            Me(Me.tableclient.businessfaxColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstelephonehomeNull() As Boolean
            Return Me.IsNull(Me.tableclient.telephonehomeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettelephonehomeNull()
            Me(Me.tableclient.telephonehomeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmobilephoneNull() As Boolean
            Return Me.IsNull(Me.tableclient.mobilephoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmobilephoneNull()
            Me(Me.tableclient.mobilephoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tableclient.emailColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemailNull()
            Me(Me.tableclient.emailColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IswithvehicleNull() As Boolean
            Return Me.IsNull(Me.tableclient.withvehicleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetwithvehicleNull()
            Me(Me.tableclient.withvehicleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsexcludeNull() As Boolean
            Return Me.IsNull(Me.tableclient.excludeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetexcludeNull()
            Me(Me.tableclient.excludeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isidgroup_areaNull() As Boolean
            Return Me.IsNull(Me.tableclient.idgroup_areaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setidgroup_areaNull()
            Me(Me.tableclient.idgroup_areaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidclusterNull() As Boolean
            Return Me.IsNull(Me.tableclient.idclusterColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidclusterNull()
            Me(Me.tableclient.idclusterColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidrankNull() As Boolean
            Return Me.IsNull(Me.tableclient.idrankColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidrankNull()
            Me(Me.tableclient.idrankColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidusersNull() As Boolean
            Return Me.IsNull(Me.tableclient.idusersColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidusersNull()
            Me(Me.tableclient.idusersColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmembershipNull() As Boolean
            Return Me.IsNull(Me.tableclient.membershipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmembershipNull()
            Me(Me.tableclient.membershipColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsclosedNull() As Boolean
            Return Me.IsNull(Me.tableclient.closedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetclosedNull()
            Me(Me.tableclient.closedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdate_createdNull() As Boolean
            Return Me.IsNull(Me.tableclient.date_createdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdate_createdNull()
            Me(Me.tableclient.date_createdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isidclient_categoryNull() As Boolean
            Return Me.IsNull(Me.tableclient.idclient_categoryColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setidclient_categoryNull()
            Me(Me.tableclient.idclient_categoryColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isidcivil_statusNull() As Boolean
            Return Me.IsNull(Me.tableclient.idcivil_statusColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setidcivil_statusNull()
            Me(Me.tableclient.idcivil_statusColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidgenderNull() As Boolean
            Return Me.IsNull(Me.tableclient.idgenderColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidgenderNull()
            Me(Me.tableclient.idgenderColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IssupplierNull() As Boolean
            Return Me.IsNull(Me.tableclient.supplierColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetsupplierNull()
            Me(Me.tableclient.supplierColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isidclient_typeNull() As Boolean
            Return Me.IsNull(Me.tableclient.idclient_typeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setidclient_typeNull()
            Me(Me.tableclient.idclient_typeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isidclient_branchNull() As Boolean
            Return Me.IsNull(Me.tableclient.idclient_branchColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setidclient_branchNull()
            Me(Me.tableclient.idclient_branchColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isincase_nameNull() As Boolean
            Return Me.IsNull(Me.tableclient.incase_nameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setincase_nameNull()
            Me(Me.tableclient.incase_nameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isincase_addressNull() As Boolean
            Return Me.IsNull(Me.tableclient.incase_addressColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setincase_addressNull()
            Me(Me.tableclient.incase_addressColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isincase_telephoneNull() As Boolean
            Return Me.IsNull(Me.tableclient.incase_telephoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setincase_telephoneNull()
            Me(Me.tableclient.incase_telephoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isincase_relationNull() As Boolean
            Return Me.IsNull(Me.tableclient.incase_relationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setincase_relationNull()
            Me(Me.tableclient.incase_relationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isidno_tinNull() As Boolean
            Return Me.IsNull(Me.tableclient.idno_tinColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setidno_tinNull()
            Me(Me.tableclient.idno_tinColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isidno_sssNull() As Boolean
            Return Me.IsNull(Me.tableclient.idno_sssColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setidno_sssNull()
            Me(Me.tableclient.idno_sssColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isidno_passportNull() As Boolean
            Return Me.IsNull(Me.tableclient.idno_passportColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setidno_passportNull()
            Me(Me.tableclient.idno_passportColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isin_good_standingNull() As Boolean
            Return Me.IsNull(Me.tableclient.in_good_standingColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setin_good_standingNull()
            Me(Me.tableclient.in_good_standingColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isvoting_rightNull() As Boolean
            Return Me.IsNull(Me.tableclient.voting_rightColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setvoting_rightNull()
            Me(Me.tableclient.voting_rightColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isidbank_branchNull() As Boolean
            Return Me.IsNull(Me.tableclient.idbank_branchColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setidbank_branchNull()
            Me(Me.tableclient.idbank_branchColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspasswordNull() As Boolean
            Return Me.IsNull(Me.tableclient.passwordColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpasswordNull()
            Me(Me.tableclient.passwordColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdate_closedNull() As Boolean
            Return Me.IsNull(Me.tableclient.date_closedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdate_closedNull()
            Me(Me.tableclient.date_closedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdate_change_statusNull() As Boolean
            Return Me.IsNull(Me.tableclient.date_change_statusColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdate_change_statusNull()
            Me(Me.tableclient.date_change_statusColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidcollectorNull() As Boolean
            Return Me.IsNull(Me.tableclient.idcollectorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidcollectorNull()
            Me(Me.tableclient.idcollectorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsClientCategoryNameNull() As Boolean
            Return Me.IsNull(Me.tableclient.ClientCategoryNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetClientCategoryNameNull()
            Me(Me.tableclient.ClientCategoryNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCivilStatusNameNull() As Boolean
            Return Me.IsNull(Me.tableclient.CivilStatusNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCivilStatusNameNull()
            Me(Me.tableclient.CivilStatusNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGenderNameNull() As Boolean
            Return Me.IsNull(Me.tableclient.GenderNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGenderNameNull()
            Me(Me.tableclient.GenderNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class clientRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As clientRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As clientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As clientRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
