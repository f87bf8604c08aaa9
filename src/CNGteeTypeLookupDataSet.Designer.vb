Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CNGteeTypeLookupDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CNGteeTypeLookupDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_cn_guarantees As lanlafen_cn_guaranteesDataTable
    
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
    Public ReadOnly Property lanlafen_cn_guarantees() As lanlafen_cn_guaranteesDataTable
        Get
            Return Me.tablelanlafen_cn_guarantees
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
        Dim cln As CNGteeTypeLookupDataSet = CType(MyBase.Clone,CNGteeTypeLookupDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_cn_guarantees = CType(MyBase.Tables("lanlafen_cn_guarantees"),lanlafen_cn_guaranteesDataTable)
        If (Not (Me.tablelanlafen_cn_guarantees) Is Nothing) Then
            Me.tablelanlafen_cn_guarantees.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CNGteeTypeLookupDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CNGteeTypeLookupDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_cn_guarantees = New lanlafen_cn_guaranteesDataTable
        MyBase.Tables.Add(Me.tablelanlafen_cn_guarantees)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_cn_guaranteesDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_cn_guaranteesRow)
        
        Private columnidguarantees As Global.System.Data.DataColumn
        
        Private columndesc_guarantees As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_cn_guarantees"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idguaranteesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidguarantees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_guaranteesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_guarantees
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_cn_guaranteesRow
            Get
                Return CType(Me.Rows(index),lanlafen_cn_guaranteesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_cn_guaranteesRow(ByVal row As lanlafen_cn_guaranteesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_cn_guaranteesDataTable = CType(MyBase.Clone,lanlafen_cn_guaranteesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_cn_guaranteesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidguarantees = MyBase.Columns("idguarantees")
            Me.columndesc_guarantees = MyBase.Columns("desc_guarantees")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidguarantees = New Global.System.Data.DataColumn("idguarantees", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidguarantees)
            Me.columndesc_guarantees = New Global.System.Data.DataColumn("desc_guarantees", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_guarantees)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidguarantees}, true))
            Me.columnidguarantees.AllowDBNull = false
            Me.columnidguarantees.Unique = true
            Me.columndesc_guarantees.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_cn_guaranteesRow() As lanlafen_cn_guaranteesRow
            Return CType(Me.NewRow,lanlafen_cn_guaranteesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_cn_guaranteesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_cn_guaranteesRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_cn_guaranteesRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_cn_guarantees As lanlafen_cn_guaranteesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_cn_guarantees = CType(Me.Table,lanlafen_cn_guaranteesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idguarantees() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_cn_guarantees.idguaranteesColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_cn_guarantees.idguaranteesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_guarantees() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_cn_guarantees.desc_guaranteesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_guarantees' in table 'lanlafen_cn_guarantees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_cn_guarantees.desc_guaranteesColumn) = value
            End Set
        End Property
    End Class
    
End Class
