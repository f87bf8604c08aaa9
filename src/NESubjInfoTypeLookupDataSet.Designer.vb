Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("NESubjInfoTypeLookupDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class NESubjInfoTypeLookupDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_ne_subjectinfotype As lanlafen_ne_subjectinfotypeDataTable
    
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
    Public ReadOnly Property lanlafen_ne_subjectinfotype() As lanlafen_ne_subjectinfotypeDataTable
        Get
            Return Me.tablelanlafen_ne_subjectinfotype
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
        Dim cln As NESubjInfoTypeLookupDataSet = CType(MyBase.Clone,NESubjInfoTypeLookupDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_ne_subjectinfotype = CType(MyBase.Tables("lanlafen_ne_subjectinfotype"),lanlafen_ne_subjectinfotypeDataTable)
        If (Not (Me.tablelanlafen_ne_subjectinfotype) Is Nothing) Then
            Me.tablelanlafen_ne_subjectinfotype.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "NESubjInfoTypeLookupDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/NESubjInfoTypeLookupDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_ne_subjectinfotype = New lanlafen_ne_subjectinfotypeDataTable
        MyBase.Tables.Add(Me.tablelanlafen_ne_subjectinfotype)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_ne_subjectinfotypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_ne_subjectinfotypeRow)
        
        Private columnidsubjectinfotype As Global.System.Data.DataColumn
        
        Private columndesc_subjectinfotype As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_ne_subjectinfotype"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idsubjectinfotypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidsubjectinfotype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_subjectinfotypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_subjectinfotype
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_ne_subjectinfotypeRow
            Get
                Return CType(Me.Rows(index),lanlafen_ne_subjectinfotypeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_ne_subjectinfotypeRow(ByVal row As lanlafen_ne_subjectinfotypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_ne_subjectinfotypeDataTable = CType(MyBase.Clone,lanlafen_ne_subjectinfotypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_ne_subjectinfotypeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidsubjectinfotype = MyBase.Columns("idsubjectinfotype")
            Me.columndesc_subjectinfotype = MyBase.Columns("desc_subjectinfotype")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidsubjectinfotype = New Global.System.Data.DataColumn("idsubjectinfotype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidsubjectinfotype)
            Me.columndesc_subjectinfotype = New Global.System.Data.DataColumn("desc_subjectinfotype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_subjectinfotype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidsubjectinfotype}, true))
            Me.columnidsubjectinfotype.AllowDBNull = false
            Me.columnidsubjectinfotype.Unique = true
            Me.columndesc_subjectinfotype.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_ne_subjectinfotypeRow() As lanlafen_ne_subjectinfotypeRow
            Return CType(Me.NewRow,lanlafen_ne_subjectinfotypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_ne_subjectinfotypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_ne_subjectinfotypeRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_ne_subjectinfotypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_ne_subjectinfotype As lanlafen_ne_subjectinfotypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_ne_subjectinfotype = CType(Me.Table,lanlafen_ne_subjectinfotypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idsubjectinfotype() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_ne_subjectinfotype.idsubjectinfotypeColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_ne_subjectinfotype.idsubjectinfotypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_subjectinfotype() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_ne_subjectinfotype.desc_subjectinfotypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_subjectinfotype' in table 'lanlafen_ne_subjectinfotype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_ne_subjectinfotype.desc_subjectinfotypeColumn) = value
            End Set
        End Property
    End Class
    
End Class
