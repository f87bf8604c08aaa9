Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("OccupStatusDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class OccupStatusDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_id_occupstatus As lanlafen_id_occupstatusDataTable
    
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
    Public ReadOnly Property lanlafen_id_occupstatus() As lanlafen_id_occupstatusDataTable
        Get
            Return Me.tablelanlafen_id_occupstatus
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
        Dim cln As OccupStatusDataSet = CType(MyBase.Clone,OccupStatusDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_id_occupstatus = CType(MyBase.Tables("lanlafen_id_occupstatus"),lanlafen_id_occupstatusDataTable)
        If (Not (Me.tablelanlafen_id_occupstatus) Is Nothing) Then
            Me.tablelanlafen_id_occupstatus.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "OccupStatusDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/OccupStatusDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_id_occupstatus = New lanlafen_id_occupstatusDataTable
        MyBase.Tables.Add(Me.tablelanlafen_id_occupstatus)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_id_occupstatusDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_id_occupstatusRow)
        
        Private columnidoccupstatus As Global.System.Data.DataColumn
        
        Private columnval_occupstatus As Global.System.Data.DataColumn
        
        Private columndesc_occupstatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_id_occupstatus"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idoccupstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidoccupstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_occupstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_occupstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_occupstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_occupstatus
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_id_occupstatusRow
            Get
                Return CType(Me.Rows(index),lanlafen_id_occupstatusRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_id_occupstatusRow(ByVal row As lanlafen_id_occupstatusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_id_occupstatusDataTable = CType(MyBase.Clone,lanlafen_id_occupstatusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_id_occupstatusDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidoccupstatus = MyBase.Columns("idoccupstatus")
            Me.columnval_occupstatus = MyBase.Columns("val_occupstatus")
            Me.columndesc_occupstatus = MyBase.Columns("desc_occupstatus")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidoccupstatus = New Global.System.Data.DataColumn("idoccupstatus", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidoccupstatus)
            Me.columnval_occupstatus = New Global.System.Data.DataColumn("val_occupstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval_occupstatus)
            Me.columndesc_occupstatus = New Global.System.Data.DataColumn("desc_occupstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_occupstatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidoccupstatus}, true))
            Me.columnidoccupstatus.AutoIncrement = true
            Me.columnidoccupstatus.AutoIncrementSeed = -1
            Me.columnidoccupstatus.AutoIncrementStep = -1
            Me.columnidoccupstatus.AllowDBNull = false
            Me.columnidoccupstatus.ReadOnly = true
            Me.columnidoccupstatus.Unique = true
            Me.columnval_occupstatus.MaxLength = 1
            Me.columndesc_occupstatus.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_id_occupstatusRow() As lanlafen_id_occupstatusRow
            Return CType(Me.NewRow,lanlafen_id_occupstatusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_id_occupstatusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_id_occupstatusRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_id_occupstatusRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_id_occupstatus As lanlafen_id_occupstatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_id_occupstatus = CType(Me.Table,lanlafen_id_occupstatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idoccupstatus() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_id_occupstatus.idoccupstatusColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_id_occupstatus.idoccupstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_occupstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_id_occupstatus.val_occupstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val_occupstatus' in table 'lanlafen_id_occupstatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_id_occupstatus.val_occupstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_occupstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_id_occupstatus.desc_occupstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_occupstatus' in table 'lanlafen_id_occupstatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_id_occupstatus.desc_occupstatusColumn) = value
            End Set
        End Property
    End Class
    
End Class
