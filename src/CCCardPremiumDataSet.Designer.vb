Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CCCardPremiumDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CCCardPremiumDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_cc_cardpremium As lanlafen_cc_cardpremiumDataTable
    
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
    Public ReadOnly Property lanlafen_cc_cardpremium() As lanlafen_cc_cardpremiumDataTable
        Get
            Return Me.tablelanlafen_cc_cardpremium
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
        Dim cln As CCCardPremiumDataSet = CType(MyBase.Clone,CCCardPremiumDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_cc_cardpremium = CType(MyBase.Tables("lanlafen_cc_cardpremium"),lanlafen_cc_cardpremiumDataTable)
        If (Not (Me.tablelanlafen_cc_cardpremium) Is Nothing) Then
            Me.tablelanlafen_cc_cardpremium.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CCCardPremiumDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CCCardPremiumDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_cc_cardpremium = New lanlafen_cc_cardpremiumDataTable
        MyBase.Tables.Add(Me.tablelanlafen_cc_cardpremium)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_cc_cardpremiumDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_cc_cardpremiumRow)
        
        Private columnidcardpremium As Global.System.Data.DataColumn
        
        Private columnval_cardpremium As Global.System.Data.DataColumn
        
        Private columndesc_cardpremium As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_cc_cardpremium"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcardpremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcardpremium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_cardpremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_cardpremium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_cardpremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_cardpremium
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_cc_cardpremiumRow
            Get
                Return CType(Me.Rows(index),lanlafen_cc_cardpremiumRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_cc_cardpremiumRow(ByVal row As lanlafen_cc_cardpremiumRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_cc_cardpremiumDataTable = CType(MyBase.Clone,lanlafen_cc_cardpremiumDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_cc_cardpremiumDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcardpremium = MyBase.Columns("idcardpremium")
            Me.columnval_cardpremium = MyBase.Columns("val_cardpremium")
            Me.columndesc_cardpremium = MyBase.Columns("desc_cardpremium")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidcardpremium = New Global.System.Data.DataColumn("idcardpremium", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcardpremium)
            Me.columnval_cardpremium = New Global.System.Data.DataColumn("val_cardpremium", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval_cardpremium)
            Me.columndesc_cardpremium = New Global.System.Data.DataColumn("desc_cardpremium", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_cardpremium)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcardpremium}, true))
            Me.columnidcardpremium.AutoIncrement = true
            Me.columnidcardpremium.AutoIncrementSeed = -1
            Me.columnidcardpremium.AutoIncrementStep = -1
            Me.columnidcardpremium.AllowDBNull = false
            Me.columnidcardpremium.ReadOnly = true
            Me.columnidcardpremium.Unique = true
            Me.columnval_cardpremium.MaxLength = 1
            Me.columndesc_cardpremium.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_cc_cardpremiumRow() As lanlafen_cc_cardpremiumRow
            Return CType(Me.NewRow,lanlafen_cc_cardpremiumRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_cc_cardpremiumRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_cc_cardpremiumRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_cc_cardpremiumRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_cc_cardpremium As lanlafen_cc_cardpremiumDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_cc_cardpremium = CType(Me.Table,lanlafen_cc_cardpremiumDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcardpremium() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_cc_cardpremium.idcardpremiumColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_cc_cardpremium.idcardpremiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_cardpremium() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_cc_cardpremium.val_cardpremiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'val_cardpremium' in table 'lanlafen_cc_cardpremium' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_cc_cardpremium.val_cardpremiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_cardpremium() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_cc_cardpremium.desc_cardpremiumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_cardpremium' in table 'lanlafen_cc_cardpremium' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_cc_cardpremium.desc_cardpremiumColumn) = value
            End Set
        End Property
    End Class
    
End Class
