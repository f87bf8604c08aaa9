Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("lanlafen_settings_pcDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class lanlafen_settings_pcDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablelanlafen_settings As lanlafen_settingsDataTable
    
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
    Public ReadOnly Property lanlafen_settings() As lanlafen_settingsDataTable
        Get
            Return Me.tablelanlafen_settings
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
        Dim cln As lanlafen_settings_pcDataSet = CType(MyBase.Clone,lanlafen_settings_pcDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablelanlafen_settings = CType(MyBase.Tables("lanlafen_settings"),lanlafen_settingsDataTable)
        If (Not (Me.tablelanlafen_settings) Is Nothing) Then
            Me.tablelanlafen_settings.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "lanlafen_settings_pcDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/lanlafen_settings_pcDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelanlafen_settings = New lanlafen_settingsDataTable
        MyBase.Tables.Add(Me.tablelanlafen_settings)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Partial Public Class lanlafen_settingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_settingsRow)
        
        Private columnidcisasetting As Global.System.Data.DataColumn
        
        Private columnlanlafen_set_key As Global.System.Data.DataColumn
        
        Private columnlanlafen_set_value As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lanlafen_settings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcisasettingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcisasetting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lanlafen_set_keyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlanlafen_set_key
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lanlafen_set_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlanlafen_set_value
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_settingsRow
            Get
                Return CType(Me.Rows(index),lanlafen_settingsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addlanlafen_settingsRow(ByVal row As lanlafen_settingsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_settingsDataTable = CType(MyBase.Clone,lanlafen_settingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_settingsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcisasetting = MyBase.Columns("idcisasetting")
            Me.columnlanlafen_set_key = MyBase.Columns("lanlafen_set_key")
            Me.columnlanlafen_set_value = MyBase.Columns("lanlafen_set_value")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidcisasetting = New Global.System.Data.DataColumn("idcisasetting", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcisasetting)
            Me.columnlanlafen_set_key = New Global.System.Data.DataColumn("lanlafen_set_key", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlanlafen_set_key)
            Me.columnlanlafen_set_value = New Global.System.Data.DataColumn("lanlafen_set_value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlanlafen_set_value)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcisasetting}, true))
            Me.columnidcisasetting.AutoIncrement = true
            Me.columnidcisasetting.AutoIncrementSeed = -1
            Me.columnidcisasetting.AutoIncrementStep = -1
            Me.columnidcisasetting.AllowDBNull = false
            Me.columnidcisasetting.ReadOnly = true
            Me.columnidcisasetting.Unique = true
            Me.columnlanlafen_set_key.MaxLength = 30
            Me.columnlanlafen_set_value.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newlanlafen_settingsRow() As lanlafen_settingsRow
            Return CType(Me.NewRow,lanlafen_settingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_settingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_settingsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_settingsRow
        Inherits Global.System.Data.DataRow
        
        Private tablelanlafen_settings As lanlafen_settingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelanlafen_settings = CType(Me.Table,lanlafen_settingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcisasetting() As UInteger
            Get
                Return CType(Me(Me.tablelanlafen_settings.idcisasettingColumn),UInteger)
            End Get
            Set
                Me(Me.tablelanlafen_settings.idcisasettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lanlafen_set_key() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_settings.lanlafen_set_keyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lanlafen_set_key' in table 'lanlafen_settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_settings.lanlafen_set_keyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lanlafen_set_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablelanlafen_settings.lanlafen_set_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lanlafen_set_value' in table 'lanlafen_settings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelanlafen_settings.lanlafen_set_valueColumn) = value
            End Set
        End Property
    End Class
    
End Class
