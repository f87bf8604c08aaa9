Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CIGoodTypeLookupDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CIGoodTypeLookupDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_ci_goodtype As lanlafen_ci_goodtypeDataTable
    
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
    Public ReadOnly Property lanlafen_ci_goodtype() As lanlafen_ci_goodtypeDataTable
        Get
            Return Me.tablelanlafen_ci_goodtype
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
        Dim cln As CIGoodTypeLookupDataSet = CType(MyBase.Clone,CIGoodTypeLookupDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_ci_goodtype = CType(MyBase.Tables("lanlafen_ci_goodtype"),lanlafen_ci_goodtypeDataTable)
        If (Not (Me.tablelanlafen_ci_goodtype) Is Nothing) Then
            Me.tablelanlafen_ci_goodtype.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CIGoodTypeLookupDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CIGoodTypeLookupDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_ci_goodtype = New lanlafen_ci_goodtypeDataTable
        MyBase.Tables.Add(Me.tablelanlafen_ci_goodtype)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_ci_goodtypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_ci_goodtypeRow)
        
        Private columnidgoodtype As Global.System.Data.DataColumn
        
        Private columndesc_goodtype As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_ci_goodtype"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idgoodtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidgoodtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_goodtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_goodtype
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_ci_goodtypeRow
            Get
                Return CType(Me.Rows(index),lanlafen_ci_goodtypeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_ci_goodtypeRow(ByVal row As lanlafen_ci_goodtypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_ci_goodtypeDataTable = CType(MyBase.Clone,lanlafen_ci_goodtypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_ci_goodtypeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidgoodtype = MyBase.Columns("idgoodtype")
            Me.columndesc_goodtype = MyBase.Columns("desc_goodtype")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidgoodtype = New Global.System.Data.DataColumn("idgoodtype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidgoodtype)
            Me.columndesc_goodtype = New Global.System.Data.DataColumn("desc_goodtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_goodtype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidgoodtype}, true))
            Me.columnidgoodtype.AllowDBNull = false
            Me.columnidgoodtype.Unique = true
            Me.columndesc_goodtype.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_ci_goodtypeRow() As lanlafen_ci_goodtypeRow
            Return CType(Me.NewRow,lanlafen_ci_goodtypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_ci_goodtypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_ci_goodtypeRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_ci_goodtypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_ci_goodtype As lanlafen_ci_goodtypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_ci_goodtype = CType(Me.Table,lanlafen_ci_goodtypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idgoodtype() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_ci_goodtype.idgoodtypeColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_ci_goodtype.idgoodtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_goodtype() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_ci_goodtype.desc_goodtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_goodtype' in table 'lanlafen_ci_goodtype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_ci_goodtype.desc_goodtypeColumn) = value
            End Set
        End Property
    End Class
    
End Class
