Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BDYesNoDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class BDYesNoDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_bd_yesno As lanlafen_bd_yesnoDataTable
    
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
    Public ReadOnly Property lanlafen_bd_yesno() As lanlafen_bd_yesnoDataTable
        Get
            Return Me.tablelanlafen_bd_yesno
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
        Dim cln As BDYesNoDataSet = CType(MyBase.Clone,BDYesNoDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_bd_yesno = CType(MyBase.Tables("lanlafen_bd_yesno"),lanlafen_bd_yesnoDataTable)
        If (Not (Me.tablelanlafen_bd_yesno) Is Nothing) Then
            Me.tablelanlafen_bd_yesno.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "BDYesNoDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BDYesNoDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_bd_yesno = New lanlafen_bd_yesnoDataTable
        MyBase.Tables.Add(Me.tablelanlafen_bd_yesno)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_bd_yesnoDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_bd_yesnoRow)
        
        Private columnidbdyesno As Global.System.Data.DataColumn
        
        Private columnval_bdyesno As Global.System.Data.DataColumn
        
        Private columndesc_bdyesno As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_bd_yesno"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idbdyesnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidbdyesno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_bdyesnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_bdyesno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_bdyesnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_bdyesno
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_bd_yesnoRow
            Get
                Return CType(Me.Rows(index),lanlafen_bd_yesnoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_bd_yesnoRow(ByVal row As lanlafen_bd_yesnoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_bd_yesnoDataTable = CType(MyBase.Clone,lanlafen_bd_yesnoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_bd_yesnoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidbdyesno = MyBase.Columns("idbdyesno")
            Me.columnval_bdyesno = MyBase.Columns("val_bdyesno")
            Me.columndesc_bdyesno = MyBase.Columns("desc_bdyesno")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidbdyesno = New Global.System.Data.DataColumn("idbdyesno", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbdyesno)
            Me.columnval_bdyesno = New Global.System.Data.DataColumn("val_bdyesno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval_bdyesno)
            Me.columndesc_bdyesno = New Global.System.Data.DataColumn("desc_bdyesno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_bdyesno)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidbdyesno}, true))
            Me.columnidbdyesno.AutoIncrement = true
            Me.columnidbdyesno.AutoIncrementSeed = -1
            Me.columnidbdyesno.AutoIncrementStep = -1
            Me.columnidbdyesno.AllowDBNull = false
            Me.columnidbdyesno.ReadOnly = true
            Me.columnidbdyesno.Unique = true
            Me.columnval_bdyesno.MaxLength = 1
            Me.columndesc_bdyesno.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_bd_yesnoRow() As lanlafen_bd_yesnoRow
            Return CType(Me.NewRow,lanlafen_bd_yesnoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_bd_yesnoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_bd_yesnoRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_bd_yesnoRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_bd_yesno As lanlafen_bd_yesnoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_bd_yesno = CType(Me.Table,lanlafen_bd_yesnoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idbdyesno() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_bd_yesno.idbdyesnoColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_bd_yesno.idbdyesnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_bdyesno() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_bd_yesno.val_bdyesnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val_bdyesno' in table 'lanlafen_bd_yesno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_bd_yesno.val_bdyesnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_bdyesno() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_bd_yesno.desc_bdyesnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_bdyesno' in table 'lanlafen_bd_yesno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_bd_yesno.desc_bdyesnoColumn) = value
            End Set
        End Property
    End Class
    
End Class
