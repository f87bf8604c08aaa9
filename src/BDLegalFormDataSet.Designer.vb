Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BDLegalFormDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class BDLegalFormDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_bd_legalform As lanlafen_bd_legalformDataTable
    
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
    Public ReadOnly Property lanlafen_bd_legalform() As lanlafen_bd_legalformDataTable
        Get
            Return Me.tablelanlafen_bd_legalform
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
        Dim cln As BDLegalFormDataSet = CType(MyBase.Clone,BDLegalFormDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_bd_legalform = CType(MyBase.Tables("lanlafen_bd_legalform"),lanlafen_bd_legalformDataTable)
        If (Not (Me.tablelanlafen_bd_legalform) Is Nothing) Then
            Me.tablelanlafen_bd_legalform.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "BDLegalFormDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BDLegalFormDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_bd_legalform = New lanlafen_bd_legalformDataTable
        MyBase.Tables.Add(Me.tablelanlafen_bd_legalform)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_bd_legalformDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_bd_legalformRow)
        
        Private columnidlegalform As Global.System.Data.DataColumn
        
        Private columnval_legalform As Global.System.Data.DataColumn
        
        Private columndesc_legalform As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_bd_legalform"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idlegalformColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidlegalform
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_legalformColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_legalform
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_legalformColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_legalform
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_bd_legalformRow
            Get
                Return CType(Me.Rows(index),lanlafen_bd_legalformRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_bd_legalformRow(ByVal row As lanlafen_bd_legalformRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_bd_legalformDataTable = CType(MyBase.Clone,lanlafen_bd_legalformDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_bd_legalformDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidlegalform = MyBase.Columns("idlegalform")
            Me.columnval_legalform = MyBase.Columns("val_legalform")
            Me.columndesc_legalform = MyBase.Columns("desc_legalform")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidlegalform = New Global.System.Data.DataColumn("idlegalform", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidlegalform)
            Me.columnval_legalform = New Global.System.Data.DataColumn("val_legalform", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval_legalform)
            Me.columndesc_legalform = New Global.System.Data.DataColumn("desc_legalform", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_legalform)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidlegalform}, true))
            Me.columnidlegalform.AutoIncrement = true
            Me.columnidlegalform.AutoIncrementSeed = -1
            Me.columnidlegalform.AutoIncrementStep = -1
            Me.columnidlegalform.AllowDBNull = false
            Me.columnidlegalform.ReadOnly = true
            Me.columnidlegalform.Unique = true
            Me.columnval_legalform.MaxLength = 2
            Me.columndesc_legalform.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_bd_legalformRow() As lanlafen_bd_legalformRow
            Return CType(Me.NewRow,lanlafen_bd_legalformRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_bd_legalformRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_bd_legalformRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_bd_legalformRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_bd_legalform As lanlafen_bd_legalformDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_bd_legalform = CType(Me.Table,lanlafen_bd_legalformDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idlegalform() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_bd_legalform.idlegalformColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_bd_legalform.idlegalformColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_legalform() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_bd_legalform.val_legalformColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val_legalform' in table 'lanlafen_bd_legalform' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_bd_legalform.val_legalformColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_legalform() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_bd_legalform.desc_legalformColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_legalform' in table 'lanlafen_bd_legalform' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_bd_legalform.desc_legalformColumn) = value
            End Set
        End Property
    End Class
    
End Class
