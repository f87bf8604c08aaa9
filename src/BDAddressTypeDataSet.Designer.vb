Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BDAddressTypeDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class BDAddressTypeDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_bd_addresstype As lanlafen_bd_addresstypeDataTable
    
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
    Public ReadOnly Property lanlafen_bd_addresstype() As lanlafen_bd_addresstypeDataTable
        Get
            Return Me.tablelanlafen_bd_addresstype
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
        Dim cln As BDAddressTypeDataSet = CType(MyBase.Clone,BDAddressTypeDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_bd_addresstype = CType(MyBase.Tables("lanlafen_bd_addresstype"),lanlafen_bd_addresstypeDataTable)
        If (Not (Me.tablelanlafen_bd_addresstype) Is Nothing) Then
            Me.tablelanlafen_bd_addresstype.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "BDAddressTypeDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BDAddressTypeDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_bd_addresstype = New lanlafen_bd_addresstypeDataTable
        MyBase.Tables.Add(Me.tablelanlafen_bd_addresstype)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_bd_addresstypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_bd_addresstypeRow)
        
        Private columnidbdaddresstype As Global.System.Data.DataColumn
        
        Private columnval_bdaddresstype As Global.System.Data.DataColumn
        
        Private columndesc_bdaddresstype As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_bd_addresstype"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idbdaddresstypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidbdaddresstype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_bdaddresstypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_bdaddresstype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_bdaddresstypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_bdaddresstype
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_bd_addresstypeRow
            Get
                Return CType(Me.Rows(index),lanlafen_bd_addresstypeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_bd_addresstypeRow(ByVal row As lanlafen_bd_addresstypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_bd_addresstypeDataTable = CType(MyBase.Clone,lanlafen_bd_addresstypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_bd_addresstypeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidbdaddresstype = MyBase.Columns("idbdaddresstype")
            Me.columnval_bdaddresstype = MyBase.Columns("val_bdaddresstype")
            Me.columndesc_bdaddresstype = MyBase.Columns("desc_bdaddresstype")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidbdaddresstype = New Global.System.Data.DataColumn("idbdaddresstype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbdaddresstype)
            Me.columnval_bdaddresstype = New Global.System.Data.DataColumn("val_bdaddresstype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval_bdaddresstype)
            Me.columndesc_bdaddresstype = New Global.System.Data.DataColumn("desc_bdaddresstype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_bdaddresstype)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidbdaddresstype}, true))
            Me.columnidbdaddresstype.AutoIncrement = true
            Me.columnidbdaddresstype.AutoIncrementSeed = -1
            Me.columnidbdaddresstype.AutoIncrementStep = -1
            Me.columnidbdaddresstype.AllowDBNull = false
            Me.columnidbdaddresstype.ReadOnly = true
            Me.columnidbdaddresstype.Unique = true
            Me.columnval_bdaddresstype.MaxLength = 2
            Me.columndesc_bdaddresstype.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_bd_addresstypeRow() As lanlafen_bd_addresstypeRow
            Return CType(Me.NewRow,lanlafen_bd_addresstypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_bd_addresstypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_bd_addresstypeRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_bd_addresstypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_bd_addresstype As lanlafen_bd_addresstypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_bd_addresstype = CType(Me.Table,lanlafen_bd_addresstypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idbdaddresstype() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_bd_addresstype.idbdaddresstypeColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_bd_addresstype.idbdaddresstypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_bdaddresstype() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_bd_addresstype.val_bdaddresstypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val_bdaddresstype' in table 'lanlafen_bd_addresstype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_bd_addresstype.val_bdaddresstypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_bdaddresstype() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_bd_addresstype.desc_bdaddresstypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_bdaddresstype' in table 'lanlafen_bd_addresstype' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_bd_addresstype.desc_bdaddresstypeColumn) = value
            End Set
        End Property
    End Class
    
End Class
