Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CIContractPhaseLookupDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CIContractPhaseLookupDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_ci_contractphase As lanlafen_ci_contractphaseDataTable
    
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
    Public ReadOnly Property lanlafen_ci_contractphase() As lanlafen_ci_contractphaseDataTable
        Get
            Return Me.tablelanlafen_ci_contractphase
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
        Dim cln As CIContractPhaseLookupDataSet = CType(MyBase.Clone,CIContractPhaseLookupDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_ci_contractphase = CType(MyBase.Tables("lanlafen_ci_contractphase"),lanlafen_ci_contractphaseDataTable)
        If (Not (Me.tablelanlafen_ci_contractphase) Is Nothing) Then
            Me.tablelanlafen_ci_contractphase.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CIContractPhaseLookupDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CIContractPhaseLookupDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_ci_contractphase = New lanlafen_ci_contractphaseDataTable
        MyBase.Tables.Add(Me.tablelanlafen_ci_contractphase)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_ci_contractphaseDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_ci_contractphaseRow)
        
        Private columnidcontractphase As Global.System.Data.DataColumn
        
        Private columndesc_contractphase As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_ci_contractphase"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcontractphaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcontractphase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_contractphaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_contractphase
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_ci_contractphaseRow
            Get
                Return CType(Me.Rows(index),lanlafen_ci_contractphaseRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_ci_contractphaseRow(ByVal row As lanlafen_ci_contractphaseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_ci_contractphaseDataTable = CType(MyBase.Clone,lanlafen_ci_contractphaseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_ci_contractphaseDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcontractphase = MyBase.Columns("idcontractphase")
            Me.columndesc_contractphase = MyBase.Columns("desc_contractphase")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidcontractphase = New Global.System.Data.DataColumn("idcontractphase", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcontractphase)
            Me.columndesc_contractphase = New Global.System.Data.DataColumn("desc_contractphase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_contractphase)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcontractphase}, true))
            Me.columnidcontractphase.AllowDBNull = false
            Me.columnidcontractphase.Unique = true
            Me.columndesc_contractphase.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_ci_contractphaseRow() As lanlafen_ci_contractphaseRow
            Return CType(Me.NewRow,lanlafen_ci_contractphaseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_ci_contractphaseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_ci_contractphaseRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_ci_contractphaseRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_ci_contractphase As lanlafen_ci_contractphaseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_ci_contractphase = CType(Me.Table,lanlafen_ci_contractphaseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcontractphase() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_ci_contractphase.idcontractphaseColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_ci_contractphase.idcontractphaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_contractphase() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_ci_contractphase.desc_contractphaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_contractphase' in table 'lanlafen_ci_contractphase' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_ci_contractphase.desc_contractphaseColumn) = value
            End Set
        End Property
    End Class
    
End Class
