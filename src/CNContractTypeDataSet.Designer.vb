Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CNContractTypeDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CNContractTypeDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_cn_contracttype As lanlafen_cn_contracttypeDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lanlafen_cn_contracttype() As lanlafen_cn_contracttypeDataTable
        Get
            Return Me.tablelanlafen_cn_contracttype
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CNContractTypeDataSet = CType(MyBase.Clone,CNContractTypeDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_cn_contracttype = CType(MyBase.Tables("lanlafen_cn_contracttype"),lanlafen_cn_contracttypeDataTable)
        If (Not (Me.tablelanlafen_cn_contracttype) Is Nothing) Then
            Me.tablelanlafen_cn_contracttype.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CNContractTypeDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CNContractTypeDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_cn_contracttype = New lanlafen_cn_contracttypeDataTable
        MyBase.Tables.Add(Me.tablelanlafen_cn_contracttype)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_cn_contracttypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_cn_contracttypeRow)
        
        Private columnidcncontype As Global.System.Data.DataColumn
        
        Private columnval_cncontype As Global.System.Data.DataColumn
        
        Private columndesc_cncontype As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_cn_contracttype"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcncontypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcncontype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_cncontypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_cncontype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_cncontypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_cncontype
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_cn_contracttypeRow
            Get
                Return CType(Me.Rows(index),lanlafen_cn_contracttypeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_cn_contracttypeRow(ByVal row As lanlafen_cn_contracttypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_cn_contracttypeDataTable = CType(MyBase.Clone,lanlafen_cn_contracttypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_cn_contracttypeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcncontype = MyBase.Columns("idcncontype")
            Me.columnval_cncontype = MyBase.Columns("val_cncontype")
            Me.columndesc_cncontype = MyBase.Columns("desc_cncontype")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidcncontype = New Global.System.Data.DataColumn("idcncontype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcncontype)
            Me.columnval_cncontype = New Global.System.Data.DataColumn("val_cncontype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval_cncontype)
            Me.columndesc_cncontype = New Global.System.Data.DataColumn("desc_cncontype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_cncontype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcncontype}, true))
            Me.columnidcncontype.AutoIncrement = true
            Me.columnidcncontype.AutoIncrementSeed = -1
            Me.columnidcncontype.AutoIncrementStep = -1
            Me.columnidcncontype.AllowDBNull = false
            Me.columnidcncontype.ReadOnly = true
            Me.columnidcncontype.Unique = true
            Me.columnval_cncontype.MaxLength = 2
            Me.columndesc_cncontype.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_cn_contracttypeRow() As lanlafen_cn_contracttypeRow
            Return CType(Me.NewRow,lanlafen_cn_contracttypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_cn_contracttypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_cn_contracttypeRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_cn_contracttypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_cn_contracttype As lanlafen_cn_contracttypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_cn_contracttype = CType(Me.Table,lanlafen_cn_contracttypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcncontype() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_cn_contracttype.idcncontypeColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_cn_contracttype.idcncontypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_cncontype() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_cn_contracttype.val_cncontypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val_cncontype' in table 'lanlafen_cn_contracttype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_cn_contracttype.val_cncontypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_cncontype() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_cn_contracttype.desc_cncontypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_cncontype' in table 'lanlafen_cn_contracttype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_cn_contracttype.desc_cncontypeColumn) = value
            End Set
        End Property
    End Class
    
End Class
