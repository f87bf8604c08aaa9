Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CNCreditPurposeLookupDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CNCreditPurposeLookupDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_cn_creditpurpose As lanlafen_cn_creditpurposeDataTable
    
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
    Public ReadOnly Property lanlafen_cn_creditpurpose() As lanlafen_cn_creditpurposeDataTable
        Get
            Return Me.tablelanlafen_cn_creditpurpose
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
        Dim cln As CNCreditPurposeLookupDataSet = CType(MyBase.Clone,CNCreditPurposeLookupDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_cn_creditpurpose = CType(MyBase.Tables("lanlafen_cn_creditpurpose"),lanlafen_cn_creditpurposeDataTable)
        If (Not (Me.tablelanlafen_cn_creditpurpose) Is Nothing) Then
            Me.tablelanlafen_cn_creditpurpose.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CNCreditPurposeLookupDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CNCreditPurposeLookupDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_cn_creditpurpose = New lanlafen_cn_creditpurposeDataTable
        MyBase.Tables.Add(Me.tablelanlafen_cn_creditpurpose)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_cn_creditpurposeDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_cn_creditpurposeRow)
        
        Private columnidcreditpurpose As Global.System.Data.DataColumn
        
        Private columndesc_creditpurpose As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_cn_creditpurpose"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcreditpurposeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcreditpurpose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_creditpurposeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_creditpurpose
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_cn_creditpurposeRow
            Get
                Return CType(Me.Rows(index),lanlafen_cn_creditpurposeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_cn_creditpurposeRow(ByVal row As lanlafen_cn_creditpurposeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_cn_creditpurposeDataTable = CType(MyBase.Clone,lanlafen_cn_creditpurposeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_cn_creditpurposeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcreditpurpose = MyBase.Columns("idcreditpurpose")
            Me.columndesc_creditpurpose = MyBase.Columns("desc_creditpurpose")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidcreditpurpose = New Global.System.Data.DataColumn("idcreditpurpose", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcreditpurpose)
            Me.columndesc_creditpurpose = New Global.System.Data.DataColumn("desc_creditpurpose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_creditpurpose)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcreditpurpose}, true))
            Me.columnidcreditpurpose.AllowDBNull = false
            Me.columnidcreditpurpose.Unique = true
            Me.columndesc_creditpurpose.MaxLength = 120
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_cn_creditpurposeRow() As lanlafen_cn_creditpurposeRow
            Return CType(Me.NewRow,lanlafen_cn_creditpurposeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_cn_creditpurposeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_cn_creditpurposeRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_cn_creditpurposeRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_cn_creditpurpose As lanlafen_cn_creditpurposeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_cn_creditpurpose = CType(Me.Table,lanlafen_cn_creditpurposeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcreditpurpose() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_cn_creditpurpose.idcreditpurposeColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_cn_creditpurpose.idcreditpurposeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_creditpurpose() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_cn_creditpurpose.desc_creditpurposeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_creditpurpose' in table 'lanlafen_cn_creditpurpose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_cn_creditpurpose.desc_creditpurposeColumn) = value
            End Set
        End Property
    End Class
    
End Class
