Option Strict Off
Option Explicit On

Partial Public Class DisplayInsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_inscontractDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_inscontractRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcisa_inscontractRow(ByVal row As lanlafen_inscontractRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcisa_inscontractRow( _
                    ByVal idinscontract As UInteger,  _
                    ByVal idloan As UInteger,  _
                    ByVal idclient As UInteger,  _
                    ByVal client_code As String,  _
                    ByVal client_name As String,  _
                    ByVal idgl4 As UShort,  _
                    ByVal loan_gl4_code As String,  _
                    ByVal loan_short_name As String,  _
                    ByVal RecordType As String,  _
                    ByVal ProviderCode As String,  _
                    ByVal BranchCode As String,  _
                    ByVal ContractRefDate As Date,  _
                    ByVal ProvSubjectNo As String,  _
                    ByVal idcirole As UInteger,  _
                    ByVal ProvContractNo As String,  _
                    ByVal idinstallmentcontracttype As UInteger,  _
                    ByVal idcontractphase As UInteger,  _
                    ByVal idcicontractstatus As UInteger,  _
                    ByVal idcurrency As UInteger,  _
                    ByVal idorigcurrency As UInteger,  _
                    ByVal ContractStartDate As Date,  _
                    ByVal ContractRequestDate As Date,  _
                    ByVal ContractEndPlannedDate As Date,  _
                    ByVal ContractEndActualDate As Date,  _
                    ByVal LastPaymentDate As Date,  _
                    ByVal idcireorgcredit As UInteger,  _
                    ByVal idyesnoBoardResFlag As UInteger,  _
                    ByVal FinancedAmount As String,  _
                    ByVal InstallmentsNumber As UInteger,  _
                    ByVal idtxntype As UInteger,  _
                    ByVal idcreditpurpose As UInteger,  _
                    ByVal idpaymentperiodicity As UInteger,  _
                    ByVal idpaymentmethod As UInteger,  _
                    ByVal MonthlyPaymentAmount As String,  _
                    ByVal FirstPaymentDate As Date,  _
                    ByVal LastPaymentAmount As String,  _
                    ByVal NextPaymentDate As Date,  _
                    ByVal NextPaymentAmount As String,  _
                    ByVal OutstandingPaymentsNumber As UInteger,  _
                    ByVal OutstandingBalance As String,  _
                    ByVal OverduePaymentsNumber As UInteger,  _
                    ByVal OverduePaymentsAmount As String,  _
                    ByVal idoverduedays As UInteger,  _
                    ByVal idgoodtype As UInteger,  _
                    ByVal GoodValue As String,  _
                    ByVal idnewused As UInteger,  _
                    ByVal GoodBrand As String,  _
                    ByVal ManufacturingDate As Date,  _
                    ByVal RegistrationNumber As String,  _
                    ByVal GT1ProvGuaranteeNo As String,  _
                    ByVal GT1ProvSubjectNoGuarantor As String,  _
                    ByVal GT1GuarantorName As String,  _
                    ByVal GT1GuaranteedAmount As String,  _
                    ByVal GT1idcurrencyGuarantee As UInteger,  _
                    ByVal GT1ValidityStartDate As Date,  _
                    ByVal GT1ValidityEndDate As Date,  _
                    ByVal GT1idguaranteestype As UInteger,  _
                    ByVal GT1AssetCode As String,  _
                    ByVal GT1AssetDescription As String,  _
                    ByVal GT1AssetLocation As String,  _
                    ByVal GT1AssetAppraisedValue As String,  _
                    ByVal GT1AssetRegistryExtLink As String,  _
                    ByVal GT1idgteecustomertype As UInteger,  _
                    ByVal GT2ProvGuaranteeNo As String,  _
                    ByVal GT2ProvSubjectNoGuarantor As String,  _
                    ByVal GT2GuarantorName As String,  _
                    ByVal GT2GuaranteedAmount As String,  _
                    ByVal GT2idcurrencyGuarantee As UInteger,  _
                    ByVal GT2ValidityStartDate As Date,  _
                    ByVal GT2ValidityEndDate As Date,  _
                    ByVal GT2idguaranteestype As UInteger,  _
                    ByVal GT2AssetCode As String,  _
                    ByVal GT2AssetDescription As String,  _
                    ByVal GT2AssetLocation As String,  _
                    ByVal GT2AssetAppraisedValue As String,  _
                    ByVal GT2AssetRegistryExtLink As String,  _
                    ByVal GT2idgteecustomertype As UInteger,  _
                    ByVal GT3ProvGuaranteeNo As String,  _
                    ByVal GT3ProvSubjectNoGuarantor As String,  _
                    ByVal GT3GuarantorName As String,  _
                    ByVal GT3GuaranteedAmount As String,  _
                    ByVal GT3idcurrencyGuarantee As UInteger,  _
                    ByVal GT3ValidityStartDate As Date,  _
                    ByVal GT3ValidityEndDate As Date,  _
                    ByVal GT3idguaranteestype As UInteger,  _
                    ByVal GT3AssetCode As String,  _
                    ByVal GT3AssetDescription As String,  _
                    ByVal GT3AssetLocation As String,  _
                    ByVal GT3AssetAppraisedValue As String,  _
                    ByVal GT3AssetRegistryExtLink As String,  _
                    ByVal GT3idgteecustomertype As UInteger,  _
                    ByVal GT4ProvGuaranteeNo As String,  _
                    ByVal GT4ProvSubjectNoGuarantor As String,  _
                    ByVal GT4GuarantorName As String,  _
                    ByVal GT4GuaranteedAmount As String,  _
                    ByVal GT4idcurrencyGuarantee As UInteger,  _
                    ByVal GT4ValidityStartDate As Date,  _
                    ByVal GT4ValidityEndDate As Date,  _
                    ByVal GT4idguaranteestype As UInteger,  _
                    ByVal GT4AssetCode As String,  _
                    ByVal GT4AssetDescription As String,  _
                    ByVal GT4AssetLocation As String,  _
                    ByVal GT4AssetAppraisedValue As String,  _
                    ByVal GT4AssetRegistryExtLink As String,  _
                    ByVal GT4idgteecustomertype As UInteger,  _
                    ByVal GT5ProvGuaranteeNo As String,  _
                    ByVal GT5ProvSubjectNoGuarantor As String,  _
                    ByVal GT5GuarantorName As String,  _
                    ByVal GT5GuaranteedAmount As String,  _
                    ByVal GT5idcurrencyGuarantee As UInteger,  _
                    ByVal GT5ValidityStartDate As Date,  _
                    ByVal GT5ValidityEndDate As Date,  _
                    ByVal GT5idguaranteestype As UInteger,  _
                    ByVal GT5AssetCode As String,  _
                    ByVal GT5AssetDescription As String,  _
                    ByVal GT5AssetLocation As String,  _
                    ByVal GT5AssetAppraisedValue As String,  _
                    ByVal GT5AssetRegistryExtLink As String,  _
                    ByVal GT5idgteecustomertype As UInteger,  _
                    ByVal GT6ProvGuaranteeNo As String,  _
                    ByVal GT6ProvSubjectNoGuarantor As String,  _
                    ByVal GT6GuarantorName As String,  _
                    ByVal GT6GuaranteedAmount As String,  _
                    ByVal GT6idcurrencyGuarantee As UInteger,  _
                    ByVal GT6ValidityStartDate As Date,  _
                    ByVal GT6ValidityEndDate As Date,  _
                    ByVal GT6idguaranteestype As UInteger,  _
                    ByVal GT6AssetCode As String,  _
                    ByVal GT6AssetDescription As String,  _
                    ByVal GT6AssetLocation As String,  _
                    ByVal GT6AssetAppraisedValue As String,  _
                    ByVal GT6AssetRegistryExtLink As String,  _
                    ByVal GT6idgteecustomertype As UInteger,  _
                    ByVal LS1ProvSubjectNoLink As String,  _
                    ByVal LS1idciroleSubject As UInteger,  _
                    ByVal LS1NameLinkSubject As String,  _
                    ByVal LS2ProvSubjectNoLink As String,  _
                    ByVal LS2idciroleSubject As UInteger,  _
                    ByVal LS2NameLinkSubject As String,  _
                    ByVal LS3ProvSubjectNoLink As String,  _
                    ByVal LS3idciroleSubject As UInteger,  _
                    ByVal LS3NameLinkSubject As String,  _
                    ByVal LS4ProvSubjectNoLink As String,  _
                    ByVal LS4idciroleSubject As UInteger,  _
                    ByVal LS4NameLinkSubject As String,  _
                    ByVal LS5ProvSubjectNoLink As String,  _
                    ByVal LS5idciroleSubject As UInteger,  _
                    ByVal LS5NameLinkSubject As String,  _
                    ByVal LS6ProvSubjectNoLink As String,  _
                    ByVal LS6idciroleSubject As UInteger,  _
                    ByVal LS6NameLinkSubject As String,  _
                    ByVal val_cirole As String,  _
                    ByVal val_instcontype As String,  _
                    ByVal val_contractphase As String,  _
                    ByVal val_cicontractstatus As String,  _
                    ByVal CurrencyValue1 As String,  _
                    ByVal CurrencyValue2 As String,  _
                    ByVal val_cireorgcredit As String,  _
                    ByVal val_yesno As String,  _
                    ByVal val_txntype As String,  _
                    ByVal val_creditpurpose As String,  _
                    ByVal val_paymentperiodicity As String,  _
                    ByVal val_paymentmethod As String,  _
                    ByVal val_overduedays As String,  _
                    ByVal val_goodtype As String,  _
                    ByVal val_newused As String,  _
                    ByVal CurrencyValue3 As String,  _
                    ByVal GuaranteeType1 As String,  _
                    ByVal GuaranteeCustType1 As String,  _
                    ByVal CurrencyValue4 As String,  _
                    ByVal GuaranteeType2 As String,  _
                    ByVal GuaranteeCustType2 As String,  _
                    ByVal CurrencyValue5 As String,  _
                    ByVal GuaranteeType3 As String,  _
                    ByVal GuaranteeCustType3 As String,  _
                    ByVal CurrencyValue6 As String,  _
                    ByVal GuaranteeType4 As String,  _
                    ByVal GuaranteeCustType4 As String,  _
                    ByVal CurrencyValue7 As String,  _
                    ByVal GuaranteeType5 As String,  _
                    ByVal GuaranteeCustType5 As String,  _
                    ByVal CurrencyValue8 As String,  _
                    ByVal GuaranteeType6 As String,  _
                    ByVal GuaranteeCustType6 As String,  _
                    ByVal LinkedSubjectRole1 As String,  _
                    ByVal LinkedSubjectRole2 As String,  _
                    ByVal LinkedSubjectRole3 As String,  _
                    ByVal LinkedSubjectRole4 As String,  _
                    ByVal LinkedSubjectRole5 As String,  _
                    ByVal LinkedSubjectRole6 As String) As lanlafen_inscontractRow
            Dim row As lanlafen_inscontractRow = CType(Me.NewRow,lanlafen_inscontractRow)
            Dim columnValuesArray() As Object = New Object() {idinscontract, idloan, idclient, client_code, client_name, idgl4, loan_gl4_code, loan_short_name, RecordType, ProviderCode, BranchCode, ContractRefDate, ProvSubjectNo, idcirole, ProvContractNo, idinstallmentcontracttype, idcontractphase, idcicontractstatus, idcurrency, idorigcurrency, ContractStartDate, ContractRequestDate, ContractEndPlannedDate, ContractEndActualDate, LastPaymentDate, idcireorgcredit, idyesnoBoardResFlag, FinancedAmount, InstallmentsNumber, idtxntype, idcreditpurpose, idpaymentperiodicity, idpaymentmethod, MonthlyPaymentAmount, FirstPaymentDate, LastPaymentAmount, NextPaymentDate, NextPaymentAmount, OutstandingPaymentsNumber, OutstandingBalance, OverduePaymentsNumber, OverduePaymentsAmount, idoverduedays, idgoodtype, GoodValue, idnewused, GoodBrand, ManufacturingDate, RegistrationNumber, GT1ProvGuaranteeNo, GT1ProvSubjectNoGuarantor, GT1GuarantorName, GT1GuaranteedAmount, GT1idcurrencyGuarantee, GT1ValidityStartDate, GT1ValidityEndDate, GT1idguaranteestype, GT1AssetCode, GT1AssetDescription, GT1AssetLocation, GT1AssetAppraisedValue, GT1AssetRegistryExtLink, GT1idgteecustomertype, GT2ProvGuaranteeNo, GT2ProvSubjectNoGuarantor, GT2GuarantorName, GT2GuaranteedAmount, GT2idcurrencyGuarantee, GT2ValidityStartDate, GT2ValidityEndDate, GT2idguaranteestype, GT2AssetCode, GT2AssetDescription, GT2AssetLocation, GT2AssetAppraisedValue, GT2AssetRegistryExtLink, GT2idgteecustomertype, GT3ProvGuaranteeNo, GT3ProvSubjectNoGuarantor, GT3GuarantorName, GT3GuaranteedAmount, GT3idcurrencyGuarantee, GT3ValidityStartDate, GT3ValidityEndDate, GT3idguaranteestype, GT3AssetCode, GT3AssetDescription, GT3AssetLocation, GT3AssetAppraisedValue, GT3AssetRegistryExtLink, GT3idgteecustomertype, GT4ProvGuaranteeNo, GT4ProvSubjectNoGuarantor, GT4GuarantorName, GT4GuaranteedAmount, GT4idcurrencyGuarantee, GT4ValidityStartDate, GT4ValidityEndDate, GT4idguaranteestype, GT4AssetCode, GT4AssetDescription, GT4AssetLocation, GT4AssetAppraisedValue, GT4AssetRegistryExtLink, GT4idgteecustomertype, GT5ProvGuaranteeNo, GT5ProvSubjectNoGuarantor, GT5GuarantorName, GT5GuaranteedAmount, GT5idcurrencyGuarantee, GT5ValidityStartDate, GT5ValidityEndDate, GT5idguaranteestype, GT5AssetCode, GT5AssetDescription, GT5AssetLocation, GT5AssetAppraisedValue, GT5AssetRegistryExtLink, GT5idgteecustomertype, GT6ProvGuaranteeNo, GT6ProvSubjectNoGuarantor, GT6GuarantorName, GT6GuaranteedAmount, GT6idcurrencyGuarantee, GT6ValidityStartDate, GT6ValidityEndDate, GT6idguaranteestype, GT6AssetCode, GT6AssetDescription, GT6AssetLocation, GT6AssetAppraisedValue, GT6AssetRegistryExtLink, GT6idgteecustomertype, LS1ProvSubjectNoLink, LS1idciroleSubject, LS1NameLinkSubject, LS2ProvSubjectNoLink, LS2idciroleSubject, LS2NameLinkSubject, LS3ProvSubjectNoLink, LS3idciroleSubject, LS3NameLinkSubject, LS4ProvSubjectNoLink, LS4idciroleSubject, LS4NameLinkSubject, LS5ProvSubjectNoLink, LS5idciroleSubject, LS5NameLinkSubject, LS6ProvSubjectNoLink, LS6idciroleSubject, LS6NameLinkSubject, val_cirole, val_instcontype, val_contractphase, val_cicontractstatus, CurrencyValue1, CurrencyValue2, val_cireorgcredit, val_yesno, val_txntype, val_creditpurpose, val_paymentperiodicity, val_paymentmethod, val_overduedays, val_goodtype, val_newused, CurrencyValue3, GuaranteeType1, GuaranteeCustType1, CurrencyValue4, GuaranteeType2, GuaranteeCustType2, CurrencyValue5, GuaranteeType3, GuaranteeCustType3, CurrencyValue6, GuaranteeType4, GuaranteeCustType4, CurrencyValue7, GuaranteeType5, GuaranteeCustType5, CurrencyValue8, GuaranteeType6, GuaranteeCustType6, LinkedSubjectRole1, LinkedSubjectRole2, LinkedSubjectRole3, LinkedSubjectRole4, LinkedSubjectRole5, LinkedSubjectRole6}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidinscontract(ByVal idinscontract As UInteger) As lanlafen_inscontractRow
            Return CType(Me.Rows.Find(New Object() {idinscontract}),lanlafen_inscontractRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_inscontractDataTable = CType(MyBase.Clone,lanlafen_inscontractDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_inscontractDataTable()
        End Function
        
    End Class
    
End Class
