Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AnnualMonthlyLookupDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AnnualMonthlyLookupDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_id_annualmonthly As lanlafen_id_annualmonthlyDataTable
    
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
    Public ReadOnly Property lanlafen_id_annualmonthly() As lanlafen_id_annualmonthlyDataTable
        Get
            Return Me.tablelanlafen_id_annualmonthly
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
        Dim cln As AnnualMonthlyLookupDataSet = CType(MyBase.Clone,AnnualMonthlyLookupDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_id_annualmonthly = CType(MyBase.Tables("lanlafen_id_annualmonthly"),lanlafen_id_annualmonthlyDataTable)
        If (Not (Me.tablelanlafen_id_annualmonthly) Is Nothing) Then
            Me.tablelanlafen_id_annualmonthly.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AnnualMonthlyLookupDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AnnualMonthlyLookupDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_id_annualmonthly = New lanlafen_id_annualmonthlyDataTable
        MyBase.Tables.Add(Me.tablelanlafen_id_annualmonthly)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_id_annualmonthlyDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_id_annualmonthlyRow)
        
        Private columnidannualmonthly As Global.System.Data.DataColumn
        
        Private columndesc_annualmonthly As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_id_annualmonthly"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idannualmonthlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidannualmonthly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_annualmonthlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_annualmonthly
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_id_annualmonthlyRow
            Get
                Return CType(Me.Rows(index),lanlafen_id_annualmonthlyRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_id_annualmonthlyRow(ByVal row As lanlafen_id_annualmonthlyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_id_annualmonthlyDataTable = CType(MyBase.Clone,lanlafen_id_annualmonthlyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_id_annualmonthlyDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidannualmonthly = MyBase.Columns("idannualmonthly")
            Me.columndesc_annualmonthly = MyBase.Columns("desc_annualmonthly")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidannualmonthly = New Global.System.Data.DataColumn("idannualmonthly", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidannualmonthly)
            Me.columndesc_annualmonthly = New Global.System.Data.DataColumn("desc_annualmonthly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_annualmonthly)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidannualmonthly}, true))
            Me.columnidannualmonthly.AllowDBNull = false
            Me.columnidannualmonthly.Unique = true
            Me.columndesc_annualmonthly.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_id_annualmonthlyRow() As lanlafen_id_annualmonthlyRow
            Return CType(Me.NewRow,lanlafen_id_annualmonthlyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_id_annualmonthlyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_id_annualmonthlyRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_id_annualmonthlyRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_id_annualmonthly As lanlafen_id_annualmonthlyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_id_annualmonthly = CType(Me.Table,lanlafen_id_annualmonthlyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idannualmonthly() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_id_annualmonthly.idannualmonthlyColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_id_annualmonthly.idannualmonthlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_annualmonthly() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_id_annualmonthly.desc_annualmonthlyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_annualmonthly' in table 'lanlafen_id_annualmonthly' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_id_annualmonthly.desc_annualmonthlyColumn) = value
            End Set
        End Property
    End Class
    
End Class
