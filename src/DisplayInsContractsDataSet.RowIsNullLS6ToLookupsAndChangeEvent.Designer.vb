Partial Public Class DisplayInsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lanlafen_inscontractRow
        Inherits Global.System.Data.DataRow
        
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
        Public Function Isval_ciroleNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.val_ciroleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval_ciroleNull()
            Me(Me.tablecisa_inscontract.val_ciroleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval_instcontypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.val_instcontypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval_instcontypeNull()
            Me(Me.tablecisa_inscontract.val_instcontypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval_contractphaseNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.val_contractphaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval_contractphaseNull()
            Me(Me.tablecisa_inscontract.val_contractphaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval_cicontractstatusNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.val_cicontractstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval_cicontractstatusNull()
            Me(Me.tablecisa_inscontract.val_cicontractstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyValue1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.CurrencyValue1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyValue1Null()
            Me(Me.tablecisa_inscontract.CurrencyValue1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyValue2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.CurrencyValue2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyValue2Null()
            Me(Me.tablecisa_inscontract.CurrencyValue2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval_cireorgcreditNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.val_cireorgcreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval_cireorgcreditNull()
            Me(Me.tablecisa_inscontract.val_cireorgcreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval_yesnoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.val_yesnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval_yesnoNull()
            Me(Me.tablecisa_inscontract.val_yesnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval_txntypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.val_txntypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval_txntypeNull()
            Me(Me.tablecisa_inscontract.val_txntypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval_creditpurposeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.val_creditpurposeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval_creditpurposeNull()
            Me(Me.tablecisa_inscontract.val_creditpurposeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval_paymentperiodicityNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.val_paymentperiodicityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval_paymentperiodicityNull()
            Me(Me.tablecisa_inscontract.val_paymentperiodicityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval_paymentmethodNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.val_paymentmethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval_paymentmethodNull()
            Me(Me.tablecisa_inscontract.val_paymentmethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval_overduedaysNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.val_overduedaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval_overduedaysNull()
            Me(Me.tablecisa_inscontract.val_overduedaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval_goodtypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.val_goodtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval_goodtypeNull()
            Me(Me.tablecisa_inscontract.val_goodtypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isval_newusedNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.val_newusedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setval_newusedNull()
            Me(Me.tablecisa_inscontract.val_newusedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyValue3Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.CurrencyValue3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyValue3Null()
            Me(Me.tablecisa_inscontract.CurrencyValue3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuaranteeType1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GuaranteeType1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuaranteeType1Null()
            Me(Me.tablecisa_inscontract.GuaranteeType1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuaranteeCustType1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GuaranteeCustType1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuaranteeCustType1Null()
            Me(Me.tablecisa_inscontract.GuaranteeCustType1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyValue4Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.CurrencyValue4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyValue4Null()
            Me(Me.tablecisa_inscontract.CurrencyValue4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuaranteeType2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GuaranteeType2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuaranteeType2Null()
            Me(Me.tablecisa_inscontract.GuaranteeType2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuaranteeCustType2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GuaranteeCustType2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuaranteeCustType2Null()
            Me(Me.tablecisa_inscontract.GuaranteeCustType2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyValue5Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.CurrencyValue5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyValue5Null()
            Me(Me.tablecisa_inscontract.CurrencyValue5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuaranteeType3Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GuaranteeType3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuaranteeType3Null()
            Me(Me.tablecisa_inscontract.GuaranteeType3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuaranteeCustType3Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GuaranteeCustType3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuaranteeCustType3Null()
            Me(Me.tablecisa_inscontract.GuaranteeCustType3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyValue6Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.CurrencyValue6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyValue6Null()
            Me(Me.tablecisa_inscontract.CurrencyValue6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuaranteeType4Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GuaranteeType4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuaranteeType4Null()
            Me(Me.tablecisa_inscontract.GuaranteeType4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuaranteeCustType4Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GuaranteeCustType4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuaranteeCustType4Null()
            Me(Me.tablecisa_inscontract.GuaranteeCustType4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyValue7Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.CurrencyValue7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyValue7Null()
            Me(Me.tablecisa_inscontract.CurrencyValue7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuaranteeType5Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GuaranteeType5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuaranteeType5Null()
            Me(Me.tablecisa_inscontract.GuaranteeType5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuaranteeCustType5Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GuaranteeCustType5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuaranteeCustType5Null()
            Me(Me.tablecisa_inscontract.GuaranteeCustType5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyValue8Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.CurrencyValue8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyValue8Null()
            Me(Me.tablecisa_inscontract.CurrencyValue8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuaranteeType6Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GuaranteeType6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuaranteeType6Null()
            Me(Me.tablecisa_inscontract.GuaranteeType6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGuaranteeCustType6Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GuaranteeCustType6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGuaranteeCustType6Null()
            Me(Me.tablecisa_inscontract.GuaranteeCustType6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkedSubjectRole1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LinkedSubjectRole1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkedSubjectRole1Null()
            Me(Me.tablecisa_inscontract.LinkedSubjectRole1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkedSubjectRole2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LinkedSubjectRole2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkedSubjectRole2Null()
            Me(Me.tablecisa_inscontract.LinkedSubjectRole2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkedSubjectRole3Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LinkedSubjectRole3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkedSubjectRole3Null()
            Me(Me.tablecisa_inscontract.LinkedSubjectRole3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkedSubjectRole4Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LinkedSubjectRole4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkedSubjectRole4Null()
            Me(Me.tablecisa_inscontract.LinkedSubjectRole4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkedSubjectRole5Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LinkedSubjectRole5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkedSubjectRole5Null()
            Me(Me.tablecisa_inscontract.LinkedSubjectRole5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkedSubjectRole6Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LinkedSubjectRole6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkedSubjectRole6Null()
            Me(Me.tablecisa_inscontract.LinkedSubjectRole6Column) = Global.System.Convert.DBNull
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
    
    Public Delegate Sub lanlafen_inscontractRowChangeEventHandler(ByVal sender As Object, ByVal e As lanlafen_inscontractRowChangeEvent)
    
End Class
