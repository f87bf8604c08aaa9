Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CIPaymentPeriodLookupDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CIPaymentPeriodLookupDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_ci_paymentperiodicity As lanlafen_ci_paymentperiodicityDataTable
    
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
    Public ReadOnly Property lanlafen_ci_paymentperiodicity() As lanlafen_ci_paymentperiodicityDataTable
        Get
            Return Me.tablelanlafen_ci_paymentperiodicity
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
        Dim cln As CIPaymentPeriodLookupDataSet = CType(MyBase.Clone,CIPaymentPeriodLookupDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_ci_paymentperiodicity = CType(MyBase.Tables("lanlafen_ci_paymentperiodicity"),lanlafen_ci_paymentperiodicityDataTable)
        If (Not (Me.tablelanlafen_ci_paymentperiodicity) Is Nothing) Then
            Me.tablelanlafen_ci_paymentperiodicity.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CIPaymentPeriodLookupDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CIPaymentPeriodLookupDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_ci_paymentperiodicity = New lanlafen_ci_paymentperiodicityDataTable
        MyBase.Tables.Add(Me.tablelanlafen_ci_paymentperiodicity)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_ci_paymentperiodicityDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_ci_paymentperiodicityRow)
        
        Private columnidpaymentperiodicity As Global.System.Data.DataColumn
        
        Private columndesc_paymentperiodicity As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_ci_paymentperiodicity"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idpaymentperiodicityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidpaymentperiodicity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_paymentperiodicityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_paymentperiodicity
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_ci_paymentperiodicityRow
            Get
                Return CType(Me.Rows(index),lanlafen_ci_paymentperiodicityRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_ci_paymentperiodicityRow(ByVal row As lanlafen_ci_paymentperiodicityRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_ci_paymentperiodicityDataTable = CType(MyBase.Clone,lanlafen_ci_paymentperiodicityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_ci_paymentperiodicityDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidpaymentperiodicity = MyBase.Columns("idpaymentperiodicity")
            Me.columndesc_paymentperiodicity = MyBase.Columns("desc_paymentperiodicity")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidpaymentperiodicity = New Global.System.Data.DataColumn("idpaymentperiodicity", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidpaymentperiodicity)
            Me.columndesc_paymentperiodicity = New Global.System.Data.DataColumn("desc_paymentperiodicity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesc_paymentperiodicity)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidpaymentperiodicity}, true))
            Me.columnidpaymentperiodicity.AllowDBNull = false
            Me.columnidpaymentperiodicity.Unique = true
            Me.columndesc_paymentperiodicity.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_ci_paymentperiodicityRow() As lanlafen_ci_paymentperiodicityRow
            Return CType(Me.NewRow,lanlafen_ci_paymentperiodicityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_ci_paymentperiodicityRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_ci_paymentperiodicityRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_ci_paymentperiodicityRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_ci_paymentperiodicity As lanlafen_ci_paymentperiodicityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_ci_paymentperiodicity = CType(Me.Table,lanlafen_ci_paymentperiodicityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idpaymentperiodicity() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_ci_paymentperiodicity.idpaymentperiodicityColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_ci_paymentperiodicity.idpaymentperiodicityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_paymentperiodicity() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_ci_paymentperiodicity.desc_paymentperiodicityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_paymentperiodicity' in table 'lanlafen_ci_paymentperiodicity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_ci_paymentperiodicity.desc_paymentperiodicityColumn) = value
            End Set
        End Property
    End Class
    
End Class
