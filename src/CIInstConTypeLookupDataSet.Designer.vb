Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CIInstConTypeLookupDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CIInstConTypeLookupDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_ci_installmentcontracttype As lanlafen_ci_installmentcontracttypeDataTable
    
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
    Public ReadOnly Property lanlafen_ci_installmentcontracttype() As lanlafen_ci_installmentcontracttypeDataTable
        Get
            Return Me.tablelanlafen_ci_installmentcontracttype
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
        Dim cln As CIInstConTypeLookupDataSet = CType(MyBase.Clone,CIInstConTypeLookupDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_ci_installmentcontracttype = CType(MyBase.Tables("lanlafen_ci_installmentcontracttype"),lanlafen_ci_installmentcontracttypeDataTable)
        If (Not (Me.tablelanlafen_ci_installmentcontracttype) Is Nothing) Then
            Me.tablelanlafen_ci_installmentcontracttype.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CIInstConTypeLookupDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CIInstConTypeLookupDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_ci_installmentcontracttype = New lanlafen_ci_installmentcontracttypeDataTable
        MyBase.Tables.Add(Me.tablelanlafen_ci_installmentcontracttype)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_ci_installmentcontracttypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_ci_installmentcontracttypeRow)
        
        Private columnidinstallmentcontracttype As Global.System.Data.DataColumn
        
        Private columndesc_instcontype As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_ci_installmentcontracttype"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idinstallmentcontracttypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidinstallmentcontracttype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_instcontypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_instcontype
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_ci_installmentcontracttypeRow
            Get
                Return CType(Me.Rows(index),lanlafen_ci_installmentcontracttypeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_ci_installmentcontracttypeRow(ByVal row As lanlafen_ci_installmentcontracttypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_ci_installmentcontracttypeDataTable = CType(MyBase.Clone,lanlafen_ci_installmentcontracttypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_ci_installmentcontracttypeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidinstallmentcontracttype = MyBase.Columns("idinstallmentcontracttype")
            Me.columndesc_instcontype = MyBase.Columns("desc_instcontype")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidinstallmentcontracttype = New Global.System.Data.DataColumn("idinstallmentcontracttype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidinstallmentcontracttype)
            Me.columndesc_instcontype = New Global.System.Data.DataColumn("desc_instcontype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_instcontype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidinstallmentcontracttype}, true))
            Me.columnidinstallmentcontracttype.AllowDBNull = false
            Me.columnidinstallmentcontracttype.Unique = true
            Me.columndesc_instcontype.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_ci_installmentcontracttypeRow() As lanlafen_ci_installmentcontracttypeRow
            Return CType(Me.NewRow,lanlafen_ci_installmentcontracttypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_ci_installmentcontracttypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_ci_installmentcontracttypeRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_ci_installmentcontracttypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_ci_installmentcontracttype As lanlafen_ci_installmentcontracttypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_ci_installmentcontracttype = CType(Me.Table,lanlafen_ci_installmentcontracttypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idinstallmentcontracttype() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_ci_installmentcontracttype.idinstallmentcontracttypeColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_ci_installmentcontracttype.idinstallmentcontracttypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_instcontype() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_ci_installmentcontracttype.desc_instcontypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_instcontype' in table 'lanlafen_ci_installmentcontracttype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_ci_installmentcontracttype.desc_instcontypeColumn) = value
            End Set
        End Property
    End Class
    
End Class
