Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CCServicesConStatusDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CCServicesConStatusDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_cc_svc_contractstatus As lanlafen_cc_svc_contractstatusDataTable
    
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
    Public ReadOnly Property lanlafen_cc_svc_contractstatus() As lanlafen_cc_svc_contractstatusDataTable
        Get
            Return Me.tablelanlafen_cc_svc_contractstatus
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
        Dim cln As CCServicesConStatusDataSet = CType(MyBase.Clone,CCServicesConStatusDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_cc_svc_contractstatus = CType(MyBase.Tables("lanlafen_cc_svc_contractstatus"),lanlafen_cc_svc_contractstatusDataTable)
        If (Not (Me.tablelanlafen_cc_svc_contractstatus) Is Nothing) Then
            Me.tablelanlafen_cc_svc_contractstatus.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CCServicesConStatusDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CCServicesConStatusDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_cc_svc_contractstatus = New lanlafen_cc_svc_contractstatusDataTable
        MyBase.Tables.Add(Me.tablelanlafen_cc_svc_contractstatus)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_cc_svc_contractstatusDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_cc_svc_contractstatusRow)
        
        Private columnidccsvccontractstatus As Global.System.Data.DataColumn
        
        Private columnval_ccsvccontractstatus As Global.System.Data.DataColumn
        
        Private columndesc_ccsvccontractstatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_cc_svc_contractstatus"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idccsvccontractstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidccsvccontractstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_ccsvccontractstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_ccsvccontractstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_ccsvccontractstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_ccsvccontractstatus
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_cc_svc_contractstatusRow
            Get
                Return CType(Me.Rows(index),lanlafen_cc_svc_contractstatusRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_cc_svc_contractstatusRow(ByVal row As lanlafen_cc_svc_contractstatusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_cc_svc_contractstatusDataTable = CType(MyBase.Clone,lanlafen_cc_svc_contractstatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_cc_svc_contractstatusDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidccsvccontractstatus = MyBase.Columns("idccsvccontractstatus")
            Me.columnval_ccsvccontractstatus = MyBase.Columns("val_ccsvccontractstatus")
            Me.columndesc_ccsvccontractstatus = MyBase.Columns("desc_ccsvccontractstatus")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidccsvccontractstatus = New Global.System.Data.DataColumn("idccsvccontractstatus", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidccsvccontractstatus)
            Me.columnval_ccsvccontractstatus = New Global.System.Data.DataColumn("val_ccsvccontractstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval_ccsvccontractstatus)
            Me.columndesc_ccsvccontractstatus = New Global.System.Data.DataColumn("desc_ccsvccontractstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_ccsvccontractstatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidccsvccontractstatus}, true))
            Me.columnidccsvccontractstatus.AutoIncrement = true
            Me.columnidccsvccontractstatus.AutoIncrementSeed = -1
            Me.columnidccsvccontractstatus.AutoIncrementStep = -1
            Me.columnidccsvccontractstatus.AllowDBNull = false
            Me.columnidccsvccontractstatus.ReadOnly = true
            Me.columnidccsvccontractstatus.Unique = true
            Me.columnval_ccsvccontractstatus.MaxLength = 2
            Me.columndesc_ccsvccontractstatus.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_cc_svc_contractstatusRow() As lanlafen_cc_svc_contractstatusRow
            Return CType(Me.NewRow,lanlafen_cc_svc_contractstatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_cc_svc_contractstatusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_cc_svc_contractstatusRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_cc_svc_contractstatusRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_cc_svc_contractstatus As lanlafen_cc_svc_contractstatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_cc_svc_contractstatus = CType(Me.Table,lanlafen_cc_svc_contractstatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idccsvccontractstatus() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_cc_svc_contractstatus.idccsvccontractstatusColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_cc_svc_contractstatus.idccsvccontractstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_ccsvccontractstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_cc_svc_contractstatus.val_ccsvccontractstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val_ccsvccontractstatus' in table 'lanlafen_cc_svc_contractstatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_cc_svc_contractstatus.val_ccsvccontractstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_ccsvccontractstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_cc_svc_contractstatus.desc_ccsvccontractstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_ccsvccontractstatus' in table 'lanlafen_cc_svc_contractstatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_cc_svc_contractstatus.desc_ccsvccontractstatusColumn) = value
            End Set
        End Property
    End Class
    
End Class
