Partial Public Class InsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub lanlafen_inscontractRowChangeEventHandler(ByVal sender As Object, ByVal e As lanlafen_inscontractRowChangeEvent)
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lanlafen_inscontractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS4ProvSubjectNoLinkNull()
            Me(Me.tablecisa_inscontract.LS4ProvSubjectNoLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS4idciroleSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS4idciroleSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS4idciroleSubjectNull()
            Me(Me.tablecisa_inscontract.LS4idciroleSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS4NameLinkSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS4NameLinkSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS4NameLinkSubjectNull()
            Me(Me.tablecisa_inscontract.LS4NameLinkSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS5ProvSubjectNoLinkNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS5ProvSubjectNoLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS5ProvSubjectNoLinkNull()
            Me(Me.tablecisa_inscontract.LS5ProvSubjectNoLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS5idciroleSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS5idciroleSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS5idciroleSubjectNull()
            Me(Me.tablecisa_inscontract.LS5idciroleSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS5NameLinkSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS5NameLinkSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS5NameLinkSubjectNull()
            Me(Me.tablecisa_inscontract.LS5NameLinkSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS6ProvSubjectNoLinkNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS6ProvSubjectNoLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS6ProvSubjectNoLinkNull()
            Me(Me.tablecisa_inscontract.LS6ProvSubjectNoLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS6idciroleSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS6idciroleSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS6idciroleSubjectNull()
            Me(Me.tablecisa_inscontract.LS6idciroleSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLS6NameLinkSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS6NameLinkSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLS6NameLinkSubjectNull()
            Me(Me.tablecisa_inscontract.LS6NameLinkSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidloanNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idloanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidloanNull()
            Me(Me.tablecisa_inscontract.idloanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidclientNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idclientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidclientNull()
            Me(Me.tablecisa_inscontract.idclientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_codeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.client_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_codeNull()
            Me(Me.tablecisa_inscontract.client_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_nameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.client_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_nameNull()
            Me(Me.tablecisa_inscontract.client_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isidgl4Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idgl4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setidgl4Null()
            Me(Me.tablecisa_inscontract.idgl4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isloan_gl4_codeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.loan_gl4_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setloan_gl4_codeNull()
            Me(Me.tablecisa_inscontract.loan_gl4_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isloan_short_nameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.loan_short_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setloan_short_nameNull()
            Me(Me.tablecisa_inscontract.loan_short_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class lanlafen_inscontractRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As lanlafen_inscontractRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As lanlafen_inscontractRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As lanlafen_inscontractRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
