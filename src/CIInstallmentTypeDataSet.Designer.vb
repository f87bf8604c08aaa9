Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CIInstallmentTypeDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CIInstallmentTypeDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_ci_installmenttype As lanlafen_ci_installmenttypeDataTable
    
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
    Public ReadOnly Property lanlafen_ci_installmenttype() As lanlafen_ci_installmenttypeDataTable
        Get
            Return Me.tablelanlafen_ci_installmenttype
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
        Dim cln As CIInstallmentTypeDataSet = CType(MyBase.Clone,CIInstallmentTypeDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_ci_installmenttype = CType(MyBase.Tables("lanlafen_ci_installmenttype"),lanlafen_ci_installmenttypeDataTable)
        If (Not (Me.tablelanlafen_ci_installmenttype) Is Nothing) Then
            Me.tablelanlafen_ci_installmenttype.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CIInstallmentTypeDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CIInstallmentTypeDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_ci_installmenttype = New lanlafen_ci_installmenttypeDataTable
        MyBase.Tables.Add(Me.tablelanlafen_ci_installmenttype)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_ci_installmenttypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_ci_installmenttypeRow)
        
        Private columnidinstallmenttype As Global.System.Data.DataColumn
        
        Private columnval_installmenttype As Global.System.Data.DataColumn
        
        Private columndesc_installmenttype As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_ci_installmenttype"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idinstallmenttypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidinstallmenttype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_installmenttypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_installmenttype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_installmenttypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_installmenttype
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_ci_installmenttypeRow
            Get
                Return CType(Me.Rows(index),lanlafen_ci_installmenttypeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_ci_installmenttypeRow(ByVal row As lanlafen_ci_installmenttypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_ci_installmenttypeDataTable = CType(MyBase.Clone,lanlafen_ci_installmenttypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_ci_installmenttypeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidinstallmenttype = MyBase.Columns("idinstallmenttype")
            Me.columnval_installmenttype = MyBase.Columns("val_installmenttype")
            Me.columndesc_installmenttype = MyBase.Columns("desc_installmenttype")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidinstallmenttype = New Global.System.Data.DataColumn("idinstallmenttype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidinstallmenttype)
            Me.columnval_installmenttype = New Global.System.Data.DataColumn("val_installmenttype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval_installmenttype)
            Me.columndesc_installmenttype = New Global.System.Data.DataColumn("desc_installmenttype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_installmenttype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidinstallmenttype}, true))
            Me.columnidinstallmenttype.AutoIncrement = true
            Me.columnidinstallmenttype.AutoIncrementSeed = -1
            Me.columnidinstallmenttype.AutoIncrementStep = -1
            Me.columnidinstallmenttype.AllowDBNull = false
            Me.columnidinstallmenttype.ReadOnly = true
            Me.columnidinstallmenttype.Unique = true
            Me.columnval_installmenttype.MaxLength = 1
            Me.columndesc_installmenttype.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_ci_installmenttypeRow() As lanlafen_ci_installmenttypeRow
            Return CType(Me.NewRow,lanlafen_ci_installmenttypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_ci_installmenttypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_ci_installmenttypeRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_ci_installmenttypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_ci_installmenttype As lanlafen_ci_installmenttypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_ci_installmenttype = CType(Me.Table,lanlafen_ci_installmenttypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idinstallmenttype() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_ci_installmenttype.idinstallmenttypeColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_ci_installmenttype.idinstallmenttypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_installmenttype() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_ci_installmenttype.val_installmenttypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val_installmenttype' in table 'lanlafen_ci_installmenttype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_ci_installmenttype.val_installmenttypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_installmenttype() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_ci_installmenttype.desc_installmenttypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_installmenttype' in table 'lanlafen_ci_installmenttype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_ci_installmenttype.desc_installmenttypeColumn) = value
            End Set
        End Property
    End Class
    
End Class
