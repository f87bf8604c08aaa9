Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CNContractStatusDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CNContractStatusDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_cn_contractstatus As lanlafen_cn_contractstatusDataTable
    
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
    Public ReadOnly Property lanlafen_cn_contractstatus() As lanlafen_cn_contractstatusDataTable
        Get
            Return Me.tablelanlafen_cn_contractstatus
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
        Dim cln As CNContractStatusDataSet = CType(MyBase.Clone,CNContractStatusDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_cn_contractstatus = CType(MyBase.Tables("lanlafen_cn_contractstatus"),lanlafen_cn_contractstatusDataTable)
        If (Not (Me.tablelanlafen_cn_contractstatus) Is Nothing) Then
            Me.tablelanlafen_cn_contractstatus.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CNContractStatusDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CNContractStatusDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_cn_contractstatus = New lanlafen_cn_contractstatusDataTable
        MyBase.Tables.Add(Me.tablelanlafen_cn_contractstatus)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_cn_contractstatusDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_cn_contractstatusRow)
        
        Private columnidcncontractstatus As Global.System.Data.DataColumn
        
        Private columnval_cncontractstatus As Global.System.Data.DataColumn
        
        Private columndesc_cncontractstatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_cn_contractstatus"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcncontractstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcncontractstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_cncontractstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_cncontractstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_cncontractstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_cncontractstatus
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_cn_contractstatusRow
            Get
                Return CType(Me.Rows(index),lanlafen_cn_contractstatusRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_cn_contractstatusRow(ByVal row As lanlafen_cn_contractstatusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_cn_contractstatusDataTable = CType(MyBase.Clone,lanlafen_cn_contractstatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_cn_contractstatusDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcncontractstatus = MyBase.Columns("idcncontractstatus")
            Me.columnval_cncontractstatus = MyBase.Columns("val_cncontractstatus")
            Me.columndesc_cncontractstatus = MyBase.Columns("desc_cncontractstatus")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidcncontractstatus = New Global.System.Data.DataColumn("idcncontractstatus", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcncontractstatus)
            Me.columnval_cncontractstatus = New Global.System.Data.DataColumn("val_cncontractstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval_cncontractstatus)
            Me.columndesc_cncontractstatus = New Global.System.Data.DataColumn("desc_cncontractstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_cncontractstatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcncontractstatus}, true))
            Me.columnidcncontractstatus.AutoIncrement = true
            Me.columnidcncontractstatus.AutoIncrementSeed = -1
            Me.columnidcncontractstatus.AutoIncrementStep = -1
            Me.columnidcncontractstatus.AllowDBNull = false
            Me.columnidcncontractstatus.ReadOnly = true
            Me.columnidcncontractstatus.Unique = true
            Me.columnval_cncontractstatus.MaxLength = 2
            Me.columndesc_cncontractstatus.MaxLength = 80
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_cn_contractstatusRow() As lanlafen_cn_contractstatusRow
            Return CType(Me.NewRow,lanlafen_cn_contractstatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_cn_contractstatusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_cn_contractstatusRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_cn_contractstatusRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_cn_contractstatus As lanlafen_cn_contractstatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_cn_contractstatus = CType(Me.Table,lanlafen_cn_contractstatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcncontractstatus() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_cn_contractstatus.idcncontractstatusColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_cn_contractstatus.idcncontractstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_cncontractstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_cn_contractstatus.val_cncontractstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val_cncontractstatus' in table 'lanlafen_cn_contractstatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_cn_contractstatus.val_cncontractstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_cncontractstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_cn_contractstatus.desc_cncontractstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_cncontractstatus' in table 'lanlafen_cn_contractstatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_cn_contractstatus.desc_cncontractstatusColumn) = value
            End Set
        End Property
    End Class
    
End Class
