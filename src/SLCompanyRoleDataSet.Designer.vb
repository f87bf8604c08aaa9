Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SLCompanyRoleDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SLCompanyRoleDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_sl_companyrole As lanlafen_sl_companyroleDataTable
    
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
    Public ReadOnly Property lanlafen_sl_companyrole() As lanlafen_sl_companyroleDataTable
        Get
            Return Me.tablelanlafen_sl_companyrole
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
        Dim cln As SLCompanyRoleDataSet = CType(MyBase.Clone,SLCompanyRoleDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_sl_companyrole = CType(MyBase.Tables("lanlafen_sl_companyrole"),lanlafen_sl_companyroleDataTable)
        If (Not (Me.tablelanlafen_sl_companyrole) Is Nothing) Then
            Me.tablelanlafen_sl_companyrole.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "SLCompanyRoleDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SLCompanyRoleDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_sl_companyrole = New lanlafen_sl_companyroleDataTable
        MyBase.Tables.Add(Me.tablelanlafen_sl_companyrole)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_sl_companyroleDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_sl_companyroleRow)
        
        Private columnidcompanyrole As Global.System.Data.DataColumn
        
        Private columnval_companyrole As Global.System.Data.DataColumn
        
        Private columndesc_companyrole As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_sl_companyrole"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcompanyroleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcompanyrole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_companyroleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_companyrole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_companyroleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_companyrole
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_sl_companyroleRow
            Get
                Return CType(Me.Rows(index),lanlafen_sl_companyroleRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_sl_companyroleRow(ByVal row As lanlafen_sl_companyroleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_sl_companyroleDataTable = CType(MyBase.Clone,lanlafen_sl_companyroleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_sl_companyroleDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcompanyrole = MyBase.Columns("idcompanyrole")
            Me.columnval_companyrole = MyBase.Columns("val_companyrole")
            Me.columndesc_companyrole = MyBase.Columns("desc_companyrole")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidcompanyrole = New Global.System.Data.DataColumn("idcompanyrole", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcompanyrole)
            Me.columnval_companyrole = New Global.System.Data.DataColumn("val_companyrole", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval_companyrole)
            Me.columndesc_companyrole = New Global.System.Data.DataColumn("desc_companyrole", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_companyrole)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcompanyrole}, true))
            Me.columnidcompanyrole.AutoIncrement = true
            Me.columnidcompanyrole.AutoIncrementSeed = -1
            Me.columnidcompanyrole.AutoIncrementStep = -1
            Me.columnidcompanyrole.AllowDBNull = false
            Me.columnidcompanyrole.ReadOnly = true
            Me.columnidcompanyrole.Unique = true
            Me.columnval_companyrole.MaxLength = 1
            Me.columndesc_companyrole.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_sl_companyroleRow() As lanlafen_sl_companyroleRow
            Return CType(Me.NewRow,lanlafen_sl_companyroleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_sl_companyroleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_sl_companyroleRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_sl_companyroleRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_sl_companyrole As lanlafen_sl_companyroleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_sl_companyrole = CType(Me.Table,lanlafen_sl_companyroleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcompanyrole() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_sl_companyrole.idcompanyroleColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_sl_companyrole.idcompanyroleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_companyrole() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_sl_companyrole.val_companyroleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val_companyrole' in table 'lanlafen_sl_companyrole' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_sl_companyrole.val_companyroleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_companyrole() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_sl_companyrole.desc_companyroleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_companyrole' in table 'lanlafen_sl_companyrole' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_sl_companyrole.desc_companyroleColumn) = value
            End Set
        End Property
    End Class
    
End Class
