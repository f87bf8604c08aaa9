Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CIPaymentMethodLookupDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CIPaymentMethodLookupDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_ci_paymentmethod As lanlafen_ci_paymentmethodDataTable
    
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
    Public ReadOnly Property lanlafen_ci_paymentmethod() As lanlafen_ci_paymentmethodDataTable
        Get
            Return Me.tablelanlafen_ci_paymentmethod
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
        Dim cln As CIPaymentMethodLookupDataSet = CType(MyBase.Clone,CIPaymentMethodLookupDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_ci_paymentmethod = CType(MyBase.Tables("lanlafen_ci_paymentmethod"),lanlafen_ci_paymentmethodDataTable)
        If (Not (Me.tablelanlafen_ci_paymentmethod) Is Nothing) Then
            Me.tablelanlafen_ci_paymentmethod.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CIPaymentMethodLookupDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CIPaymentMethodLookupDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_ci_paymentmethod = New lanlafen_ci_paymentmethodDataTable
        MyBase.Tables.Add(Me.tablelanlafen_ci_paymentmethod)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_ci_paymentmethodDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_ci_paymentmethodRow)
        
        Private columnidpaymentmethod As Global.System.Data.DataColumn
        
        Private columndesc_paymentmethod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_ci_paymentmethod"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idpaymentmethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidpaymentmethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_paymentmethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_paymentmethod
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_ci_paymentmethodRow
            Get
                Return CType(Me.Rows(index),lanlafen_ci_paymentmethodRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_ci_paymentmethodRow(ByVal row As lanlafen_ci_paymentmethodRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_ci_paymentmethodDataTable = CType(MyBase.Clone,lanlafen_ci_paymentmethodDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_ci_paymentmethodDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidpaymentmethod = MyBase.Columns("idpaymentmethod")
            Me.columndesc_paymentmethod = MyBase.Columns("desc_paymentmethod")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidpaymentmethod = New Global.System.Data.DataColumn("idpaymentmethod", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidpaymentmethod)
            Me.columndesc_paymentmethod = New Global.System.Data.DataColumn("desc_paymentmethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_paymentmethod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidpaymentmethod}, true))
            Me.columnidpaymentmethod.AllowDBNull = false
            Me.columnidpaymentmethod.Unique = true
            Me.columndesc_paymentmethod.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_ci_paymentmethodRow() As lanlafen_ci_paymentmethodRow
            Return CType(Me.NewRow,lanlafen_ci_paymentmethodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_ci_paymentmethodRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_ci_paymentmethodRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_ci_paymentmethodRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_ci_paymentmethod As lanlafen_ci_paymentmethodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_ci_paymentmethod = CType(Me.Table,lanlafen_ci_paymentmethodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idpaymentmethod() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_ci_paymentmethod.idpaymentmethodColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_ci_paymentmethod.idpaymentmethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_paymentmethod() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_ci_paymentmethod.desc_paymentmethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_paymentmethod' in table 'lanlafen_ci_paymentmethod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_ci_paymentmethod.desc_paymentmethodColumn) = value
            End Set
        End Property
    End Class
    
End Class
