Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CCContractTypeDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CCContractTypeDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_cc_contracttype As lanlafen_cc_contracttypeDataTable
    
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
    Public ReadOnly Property lanlafen_cc_contracttype() As lanlafen_cc_contracttypeDataTable
        Get
            Return Me.tablelanlafen_cc_contracttype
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
        Dim cln As CCContractTypeDataSet = CType(MyBase.Clone,CCContractTypeDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_cc_contracttype = CType(MyBase.Tables("lanlafen_cc_contracttype"),lanlafen_cc_contracttypeDataTable)
        If (Not (Me.tablelanlafen_cc_contracttype) Is Nothing) Then
            Me.tablelanlafen_cc_contracttype.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CCContractTypeDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CCContractTypeDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_cc_contracttype = New lanlafen_cc_contracttypeDataTable
        MyBase.Tables.Add(Me.tablelanlafen_cc_contracttype)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_cc_contracttypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_cc_contracttypeRow)
        
        Private columnidcccontracttype As Global.System.Data.DataColumn
        
        Private columnval_cccontracttype As Global.System.Data.DataColumn
        
        Private columndesc_cccontracttype As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_cc_contracttype"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcccontracttypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcccontracttype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_cccontracttypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_cccontracttype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_cccontracttypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_cccontracttype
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_cc_contracttypeRow
            Get
                Return CType(Me.Rows(index),lanlafen_cc_contracttypeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_cc_contracttypeRow(ByVal row As lanlafen_cc_contracttypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_cc_contracttypeDataTable = CType(MyBase.Clone,lanlafen_cc_contracttypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_cc_contracttypeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcccontracttype = MyBase.Columns("idcccontracttype")
            Me.columnval_cccontracttype = MyBase.Columns("val_cccontracttype")
            Me.columndesc_cccontracttype = MyBase.Columns("desc_cccontracttype")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidcccontracttype = New Global.System.Data.DataColumn("idcccontracttype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcccontracttype)
            Me.columnval_cccontracttype = New Global.System.Data.DataColumn("val_cccontracttype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval_cccontracttype)
            Me.columndesc_cccontracttype = New Global.System.Data.DataColumn("desc_cccontracttype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_cccontracttype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcccontracttype}, true))
            Me.columnidcccontracttype.AutoIncrement = true
            Me.columnidcccontracttype.AutoIncrementSeed = -1
            Me.columnidcccontracttype.AutoIncrementStep = -1
            Me.columnidcccontracttype.AllowDBNull = false
            Me.columnidcccontracttype.ReadOnly = true
            Me.columnidcccontracttype.Unique = true
            Me.columnval_cccontracttype.MaxLength = 2
            Me.columndesc_cccontracttype.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_cc_contracttypeRow() As lanlafen_cc_contracttypeRow
            Return CType(Me.NewRow,lanlafen_cc_contracttypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_cc_contracttypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_cc_contracttypeRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_cc_contracttypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_cc_contracttype As lanlafen_cc_contracttypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_cc_contracttype = CType(Me.Table,lanlafen_cc_contracttypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcccontracttype() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_cc_contracttype.idcccontracttypeColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_cc_contracttype.idcccontracttypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_cccontracttype() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_cc_contracttype.val_cccontracttypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val_cccontracttype' in table 'lanlafen_cc_contracttype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_cc_contracttype.val_cccontracttypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_cccontracttype() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_cc_contracttype.desc_cccontracttypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_cccontracttype' in table 'lanlafen_cc_contracttype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_cc_contracttype.desc_cccontracttypeColumn) = value
            End Set
        End Property
    End Class
    
End Class
