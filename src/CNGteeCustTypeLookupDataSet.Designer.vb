Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CNGteeCustTypeLookupDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CNGteeCustTypeLookupDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_cn_guaranteecustomertype As lanlafen_cn_guaranteecustomertypeDataTable
    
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
    Public ReadOnly Property lanlafen_cn_guaranteecustomertype() As lanlafen_cn_guaranteecustomertypeDataTable
        Get
            Return Me.tablelanlafen_cn_guaranteecustomertype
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
        Dim cln As CNGteeCustTypeLookupDataSet = CType(MyBase.Clone,CNGteeCustTypeLookupDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_cn_guaranteecustomertype = CType(MyBase.Tables("lanlafen_cn_guaranteecustomertype"),lanlafen_cn_guaranteecustomertypeDataTable)
        If (Not (Me.tablelanlafen_cn_guaranteecustomertype) Is Nothing) Then
            Me.tablelanlafen_cn_guaranteecustomertype.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CNGteeCustTypeLookupDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CNGteeCustTypeLookupDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_cn_guaranteecustomertype = New lanlafen_cn_guaranteecustomertypeDataTable
        MyBase.Tables.Add(Me.tablelanlafen_cn_guaranteecustomertype)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_cn_guaranteecustomertypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_cn_guaranteecustomertypeRow)
        
        Private columnidgteecustomertype As Global.System.Data.DataColumn
        
        Private columndesc_gteecustomertype As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_cn_guaranteecustomertype"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idgteecustomertypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidgteecustomertype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_gteecustomertypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_gteecustomertype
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_cn_guaranteecustomertypeRow
            Get
                Return CType(Me.Rows(index),lanlafen_cn_guaranteecustomertypeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_cn_guaranteecustomertypeRow(ByVal row As lanlafen_cn_guaranteecustomertypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_cn_guaranteecustomertypeDataTable = CType(MyBase.Clone,lanlafen_cn_guaranteecustomertypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_cn_guaranteecustomertypeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidgteecustomertype = MyBase.Columns("idgteecustomertype")
            Me.columndesc_gteecustomertype = MyBase.Columns("desc_gteecustomertype")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidgteecustomertype = New Global.System.Data.DataColumn("idgteecustomertype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidgteecustomertype)
            Me.columndesc_gteecustomertype = New Global.System.Data.DataColumn("desc_gteecustomertype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_gteecustomertype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidgteecustomertype}, true))
            Me.columnidgteecustomertype.AllowDBNull = false
            Me.columnidgteecustomertype.Unique = true
            Me.columndesc_gteecustomertype.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_cn_guaranteecustomertypeRow() As lanlafen_cn_guaranteecustomertypeRow
            Return CType(Me.NewRow,lanlafen_cn_guaranteecustomertypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_cn_guaranteecustomertypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_cn_guaranteecustomertypeRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_cn_guaranteecustomertypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_cn_guaranteecustomertype As lanlafen_cn_guaranteecustomertypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_cn_guaranteecustomertype = CType(Me.Table,lanlafen_cn_guaranteecustomertypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idgteecustomertype() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_cn_guaranteecustomertype.idgteecustomertypeColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_cn_guaranteecustomertype.idgteecustomertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_gteecustomertype() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_cn_guaranteecustomertype.desc_gteecustomertypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_gteecustomertype' in table 'lanlafen_cn_guaranteecustomertype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_cn_guaranteecustomertype.desc_gteecustomertypeColumn) = value
            End Set
        End Property
    End Class
    
End Class
