Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BDFirmSizeDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class BDFirmSizeDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_bd_firmsize As lanlafen_bd_firmsizeDataTable
    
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
    Public ReadOnly Property lanlafen_bd_firmsize() As lanlafen_bd_firmsizeDataTable
        Get
            Return Me.tablelanlafen_bd_firmsize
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
        Dim cln As BDFirmSizeDataSet = CType(MyBase.Clone,BDFirmSizeDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_bd_firmsize = CType(MyBase.Tables("lanlafen_bd_firmsize"),lanlafen_bd_firmsizeDataTable)
        If (Not (Me.tablelanlafen_bd_firmsize) Is Nothing) Then
            Me.tablelanlafen_bd_firmsize.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "BDFirmSizeDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BDFirmSizeDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_bd_firmsize = New lanlafen_bd_firmsizeDataTable
        MyBase.Tables.Add(Me.tablelanlafen_bd_firmsize)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_bd_firmsizeDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_bd_firmsizeRow)
        
        Private columnidfirmsize As Global.System.Data.DataColumn
        
        Private columnval_firmsize As Global.System.Data.DataColumn
        
        Private columndesc_firmsize As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_bd_firmsize"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idfirmsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidfirmsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_firmsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_firmsize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_firmsizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_firmsize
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_bd_firmsizeRow
            Get
                Return CType(Me.Rows(index),lanlafen_bd_firmsizeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_bd_firmsizeRow(ByVal row As lanlafen_bd_firmsizeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_bd_firmsizeDataTable = CType(MyBase.Clone,lanlafen_bd_firmsizeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_bd_firmsizeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidfirmsize = MyBase.Columns("idfirmsize")
            Me.columnval_firmsize = MyBase.Columns("val_firmsize")
            Me.columndesc_firmsize = MyBase.Columns("desc_firmsize")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidfirmsize = New Global.System.Data.DataColumn("idfirmsize", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidfirmsize)
            Me.columnval_firmsize = New Global.System.Data.DataColumn("val_firmsize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval_firmsize)
            Me.columndesc_firmsize = New Global.System.Data.DataColumn("desc_firmsize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_firmsize)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidfirmsize}, true))
            Me.columnidfirmsize.AutoIncrement = true
            Me.columnidfirmsize.AutoIncrementSeed = -1
            Me.columnidfirmsize.AutoIncrementStep = -1
            Me.columnidfirmsize.AllowDBNull = false
            Me.columnidfirmsize.ReadOnly = true
            Me.columnidfirmsize.Unique = true
            Me.columnval_firmsize.MaxLength = 1
            Me.columndesc_firmsize.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_bd_firmsizeRow() As lanlafen_bd_firmsizeRow
            Return CType(Me.NewRow,lanlafen_bd_firmsizeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_bd_firmsizeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_bd_firmsizeRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_bd_firmsizeRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_bd_firmsize As lanlafen_bd_firmsizeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_bd_firmsize = CType(Me.Table,lanlafen_bd_firmsizeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idfirmsize() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_bd_firmsize.idfirmsizeColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_bd_firmsize.idfirmsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_firmsize() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_bd_firmsize.val_firmsizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val_firmsize' in table 'lanlafen_bd_firmsize' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_bd_firmsize.val_firmsizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_firmsize() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_bd_firmsize.desc_firmsizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_firmsize' in table 'lanlafen_bd_firmsize' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_bd_firmsize.desc_firmsizeColumn) = value
            End Set
        End Property
    End Class
    
End Class
