Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CIReorgCreditLookupDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CIReorgCreditLookupDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_ci_reorgcredit As lanlafen_ci_reorgcreditDataTable
    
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
    Public ReadOnly Property lanlafen_ci_reorgcredit() As lanlafen_ci_reorgcreditDataTable
        Get
            Return Me.tablelanlafen_ci_reorgcredit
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
        Dim cln As CIReorgCreditLookupDataSet = CType(MyBase.Clone,CIReorgCreditLookupDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_ci_reorgcredit = CType(MyBase.Tables("lanlafen_ci_reorgcredit"),lanlafen_ci_reorgcreditDataTable)
        If (Not (Me.tablelanlafen_ci_reorgcredit) Is Nothing) Then
            Me.tablelanlafen_ci_reorgcredit.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CIReorgCreditLookupDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CIReorgCreditLookupDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_ci_reorgcredit = New lanlafen_ci_reorgcreditDataTable
        MyBase.Tables.Add(Me.tablelanlafen_ci_reorgcredit)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_ci_reorgcreditDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_ci_reorgcreditRow)
        
        Private columnidcireorgcredit As Global.System.Data.DataColumn
        
        Private columndesc_cireorgcredit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_ci_reorgcredit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcireorgcreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcireorgcredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_cireorgcreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_cireorgcredit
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_ci_reorgcreditRow
            Get
                Return CType(Me.Rows(index),lanlafen_ci_reorgcreditRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_ci_reorgcreditRow(ByVal row As lanlafen_ci_reorgcreditRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_ci_reorgcreditDataTable = CType(MyBase.Clone,lanlafen_ci_reorgcreditDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_ci_reorgcreditDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcireorgcredit = MyBase.Columns("idcireorgcredit")
            Me.columndesc_cireorgcredit = MyBase.Columns("desc_cireorgcredit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidcireorgcredit = New Global.System.Data.DataColumn("idcireorgcredit", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcireorgcredit)
            Me.columndesc_cireorgcredit = New Global.System.Data.DataColumn("desc_cireorgcredit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_cireorgcredit)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcireorgcredit}, true))
            Me.columnidcireorgcredit.AllowDBNull = false
            Me.columnidcireorgcredit.Unique = true
            Me.columndesc_cireorgcredit.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_ci_reorgcreditRow() As lanlafen_ci_reorgcreditRow
            Return CType(Me.NewRow,lanlafen_ci_reorgcreditRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_ci_reorgcreditRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_ci_reorgcreditRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_ci_reorgcreditRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_ci_reorgcredit As lanlafen_ci_reorgcreditDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_ci_reorgcredit = CType(Me.Table,lanlafen_ci_reorgcreditDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcireorgcredit() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_ci_reorgcredit.idcireorgcreditColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_ci_reorgcredit.idcireorgcreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_cireorgcredit() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_ci_reorgcredit.desc_cireorgcreditColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_cireorgcredit' in table 'lanlafen_ci_reorgcredit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_ci_reorgcredit.desc_cireorgcreditColumn) = value
            End Set
        End Property
    End Class
    
End Class
