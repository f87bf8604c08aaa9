Partial Public Class InsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_inscontractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcicontractstatusNull()
            Me(Me.tablecisa_inscontract.idcicontractstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcurrencyNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idcurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcurrencyNull()
            Me(Me.tablecisa_inscontract.idcurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidorigcurrencyNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idorigcurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidorigcurrencyNull()
            Me(Me.tablecisa_inscontract.idorigcurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractStartDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.ContractStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractStartDateNull()
            Me(Me.tablecisa_inscontract.ContractStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractRequestDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.ContractRequestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractRequestDateNull()
            Me(Me.tablecisa_inscontract.ContractRequestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractEndPlannedDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.ContractEndPlannedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractEndPlannedDateNull()
            Me(Me.tablecisa_inscontract.ContractEndPlannedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractEndActualDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.ContractEndActualDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractEndActualDateNull()
            Me(Me.tablecisa_inscontract.ContractEndActualDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPaymentDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LastPaymentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPaymentDateNull()
            Me(Me.tablecisa_inscontract.LastPaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcireorgcreditNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idcireorgcreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcireorgcreditNull()
            Me(Me.tablecisa_inscontract.idcireorgcreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidyesnoBoardResFlagNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idyesnoBoardResFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidyesnoBoardResFlagNull()
            Me(Me.tablecisa_inscontract.idyesnoBoardResFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFinancedAmountNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.FinancedAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFinancedAmountNull()
            Me(Me.tablecisa_inscontract.FinancedAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstallmentsNumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.InstallmentsNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstallmentsNumberNull()
            Me(Me.tablecisa_inscontract.InstallmentsNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidtxntypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idtxntypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidtxntypeNull()
            Me(Me.tablecisa_inscontract.idtxntypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcreditpurposeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idcreditpurposeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcreditpurposeNull()
            Me(Me.tablecisa_inscontract.idcreditpurposeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidpaymentperiodicityNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idpaymentperiodicityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidpaymentperiodicityNull()
            Me(Me.tablecisa_inscontract.idpaymentperiodicityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidpaymentmethodNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idpaymentmethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidpaymentmethodNull()
            Me(Me.tablecisa_inscontract.idpaymentmethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthlyPaymentAmountNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.MonthlyPaymentAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthlyPaymentAmountNull()
            Me(Me.tablecisa_inscontract.MonthlyPaymentAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstPaymentDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.FirstPaymentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstPaymentDateNull()
            Me(Me.tablecisa_inscontract.FirstPaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPaymentAmountNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LastPaymentAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPaymentAmountNull()
            Me(Me.tablecisa_inscontract.LastPaymentAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNextPaymentDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.NextPaymentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNextPaymentDateNull()
            Me(Me.tablecisa_inscontract.NextPaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNextPaymentAmountNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.NextPaymentAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNextPaymentAmountNull()
            Me(Me.tablecisa_inscontract.NextPaymentAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutstandingPaymentsNumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.OutstandingPaymentsNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutstandingPaymentsNumberNull()
            Me(Me.tablecisa_inscontract.OutstandingPaymentsNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutstandingBalanceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.OutstandingBalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutstandingBalanceNull()
            Me(Me.tablecisa_inscontract.OutstandingBalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverduePaymentsNumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.OverduePaymentsNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverduePaymentsNumberNull()
            Me(Me.tablecisa_inscontract.OverduePaymentsNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverduePaymentsAmountNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.OverduePaymentsAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverduePaymentsAmountNull()
            Me(Me.tablecisa_inscontract.OverduePaymentsAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidoverduedaysNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idoverduedaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidoverduedaysNull()
            Me(Me.tablecisa_inscontract.idoverduedaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidgoodtypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idgoodtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidgoodtypeNull()
            Me(Me.tablecisa_inscontract.idgoodtypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoodValueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GoodValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoodValueNull()
            Me(Me.tablecisa_inscontract.GoodValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidnewusedNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idnewusedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidnewusedNull()
            Me(Me.tablecisa_inscontract.idnewusedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoodBrandNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GoodBrandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoodBrandNull()
            Me(Me.tablecisa_inscontract.GoodBrandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsManufacturingDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.ManufacturingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetManufacturingDateNull()
            Me(Me.tablecisa_inscontract.ManufacturingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegistrationNumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.RegistrationNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegistrationNumberNull()
            Me(Me.tablecisa_inscontract.RegistrationNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1ProvGuaranteeNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1ProvGuaranteeNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1ProvGuaranteeNoNull()
            Me(Me.tablecisa_inscontract.GT1ProvGuaranteeNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1ProvSubjectNoGuarantorNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1ProvSubjectNoGuarantorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1ProvSubjectNoGuarantorNull()
            Me(Me.tablecisa_inscontract.GT1ProvSubjectNoGuarantorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1GuarantorNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1GuarantorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1GuarantorNameNull()
            Me(Me.tablecisa_inscontract.GT1GuarantorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1GuaranteedAmountNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1GuaranteedAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1GuaranteedAmountNull()
            Me(Me.tablecisa_inscontract.GT1GuaranteedAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1idcurrencyGuaranteeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1idcurrencyGuaranteeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1idcurrencyGuaranteeNull()
            Me(Me.tablecisa_inscontract.GT1idcurrencyGuaranteeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1ValidityStartDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1ValidityStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1ValidityStartDateNull()
            Me(Me.tablecisa_inscontract.GT1ValidityStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1ValidityEndDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1ValidityEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1ValidityEndDateNull()
            Me(Me.tablecisa_inscontract.GT1ValidityEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1idguaranteestypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1idguaranteestypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1idguaranteestypeNull()
            Me(Me.tablecisa_inscontract.GT1idguaranteestypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1AssetCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1AssetCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1AssetCodeNull()
            Me(Me.tablecisa_inscontract.GT1AssetCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1AssetDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1AssetDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1AssetDescriptionNull()
            Me(Me.tablecisa_inscontract.GT1AssetDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1AssetLocationNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1AssetLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1AssetLocationNull()
            Me(Me.tablecisa_inscontract.GT1AssetLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1AssetAppraisedValueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1AssetAppraisedValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1AssetAppraisedValueNull()
            Me(Me.tablecisa_inscontract.GT1AssetAppraisedValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1AssetRegistryExtLinkNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1AssetRegistryExtLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1AssetRegistryExtLinkNull()
            Me(Me.tablecisa_inscontract.GT1AssetRegistryExtLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT1idgteecustomertypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT1idgteecustomertypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT1idgteecustomertypeNull()
            Me(Me.tablecisa_inscontract.GT1idgteecustomertypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2ProvGuaranteeNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2ProvGuaranteeNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2ProvGuaranteeNoNull()
            Me(Me.tablecisa_inscontract.GT2ProvGuaranteeNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2ProvSubjectNoGuarantorNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2ProvSubjectNoGuarantorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2ProvSubjectNoGuarantorNull()
            Me(Me.tablecisa_inscontract.GT2ProvSubjectNoGuarantorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2GuarantorNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2GuarantorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2GuarantorNameNull()
            Me(Me.tablecisa_inscontract.GT2GuarantorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2GuaranteedAmountNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2GuaranteedAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2GuaranteedAmountNull()
            Me(Me.tablecisa_inscontract.GT2GuaranteedAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2idcurrencyGuaranteeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2idcurrencyGuaranteeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2idcurrencyGuaranteeNull()
            Me(Me.tablecisa_inscontract.GT2idcurrencyGuaranteeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2ValidityStartDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2ValidityStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2ValidityStartDateNull()
            Me(Me.tablecisa_inscontract.GT2ValidityStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2ValidityEndDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2ValidityEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2ValidityEndDateNull()
            Me(Me.tablecisa_inscontract.GT2ValidityEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2idguaranteestypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2idguaranteestypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2idguaranteestypeNull()
            Me(Me.tablecisa_inscontract.GT2idguaranteestypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2AssetCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2AssetCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2AssetCodeNull()
            Me(Me.tablecisa_inscontract.GT2AssetCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2AssetDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2AssetDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2AssetDescriptionNull()
            Me(Me.tablecisa_inscontract.GT2AssetDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2AssetLocationNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2AssetLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2AssetLocationNull()
            Me(Me.tablecisa_inscontract.GT2AssetLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2AssetAppraisedValueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2AssetAppraisedValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2AssetAppraisedValueNull()
            Me(Me.tablecisa_inscontract.GT2AssetAppraisedValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2AssetRegistryExtLinkNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2AssetRegistryExtLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2AssetRegistryExtLinkNull()
            Me(Me.tablecisa_inscontract.GT2AssetRegistryExtLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT2idgteecustomertypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT2idgteecustomertypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT2idgteecustomertypeNull()
            Me(Me.tablecisa_inscontract.GT2idgteecustomertypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT3ProvGuaranteeNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT3ProvGuaranteeNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT3ProvGuaranteeNoNull()
            Me(Me.tablecisa_inscontract.GT3ProvGuaranteeNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT3ProvSubjectNoGuarantorNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT3ProvSubjectNoGuarantorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT3ProvSubjectNoGuarantorNull()
            Me(Me.tablecisa_inscontract.GT3ProvSubjectNoGuarantorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT3GuarantorNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT3GuarantorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT3GuarantorNameNull()
            Me(Me.tablecisa_inscontract.GT3GuarantorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGT3GuaranteedAmountNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT3GuaranteedAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGT3GuaranteedAmountNull()
            Me(Me.tablecisa_inscontract.GT3GuaranteedAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
