Option Strict Off
Option Explicit On

Partial Public Class InsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_inscontractDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_inscontractRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcisa_inscontractRow( _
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
                    ByVal idloan As UInteger,  _
                    ByVal idclient As UInteger,  _
                    ByVal client_code As String,  _
                    ByVal client_name As String,  _
                    ByVal idgl4 As UShort,  _
                    ByVal loan_gl4_code As String,  _
                    ByVal loan_short_name As String) As lanlafen_inscontractRow
            Dim rowcisa_inscontractRow As lanlafen_inscontractRow = CType(Me.NewRow,lanlafen_inscontractRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RecordType, ProviderCode, BranchCode, ContractRefDate, ProvSubjectNo, idcirole, ProvContractNo, idinstallmentcontracttype, idcontractphase, idcicontractstatus, idcurrency, idorigcurrency, ContractStartDate, ContractRequestDate, ContractEndPlannedDate, ContractEndActualDate, LastPaymentDate, idcireorgcredit, idyesnoBoardResFlag, FinancedAmount, InstallmentsNumber, idtxntype, idcreditpurpose, idpaymentperiodicity, idpaymentmethod, MonthlyPaymentAmount, FirstPaymentDate, LastPaymentAmount, NextPaymentDate, NextPaymentAmount, OutstandingPaymentsNumber, OutstandingBalance, OverduePaymentsNumber, OverduePaymentsAmount, idoverduedays, idgoodtype, GoodValue, idnewused, GoodBrand, ManufacturingDate, RegistrationNumber, GT1ProvGuaranteeNo, GT1ProvSubjectNoGuarantor, GT1GuarantorName, GT1GuaranteedAmount, GT1idcurrencyGuarantee, GT1ValidityStartDate, GT1ValidityEndDate, GT1idguaranteestype, GT1AssetCode, GT1AssetDescription, GT1AssetLocation, GT1AssetAppraisedValue, GT1AssetRegistryExtLink, GT1idgteecustomertype, GT2ProvGuaranteeNo, GT2ProvSubjectNoGuarantor, GT2GuarantorName, GT2GuaranteedAmount, GT2idcurrencyGuarantee, GT2ValidityStartDate, GT2ValidityEndDate, GT2idguaranteestype, GT2AssetCode, GT2AssetDescription, GT2AssetLocation, GT2AssetAppraisedValue, GT2AssetRegistryExtLink, GT2idgteecustomertype, GT3ProvGuaranteeNo, GT3ProvSubjectNoGuarantor, GT3GuarantorName, GT3GuaranteedAmount, GT3idcurrencyGuarantee, GT3ValidityStartDate, GT3ValidityEndDate, GT3idguaranteestype, GT3AssetCode, GT3AssetDescription, GT3AssetLocation, GT3AssetAppraisedValue, GT3AssetRegistryExtLink, GT3idgteecustomertype, GT4ProvGuaranteeNo, GT4ProvSubjectNoGuarantor, GT4GuarantorName, GT4GuaranteedAmount, GT4idcurrencyGuarantee, GT4ValidityStartDate, GT4ValidityEndDate, GT4idguaranteestype, GT4AssetCode, GT4AssetDescription, GT4AssetLocation, GT4AssetAppraisedValue, GT4AssetRegistryExtLink, GT4idgteecustomertype, GT5ProvGuaranteeNo, GT5ProvSubjectNoGuarantor, GT5GuarantorName, GT5GuaranteedAmount, GT5idcurrencyGuarantee, GT5ValidityStartDate, GT5ValidityEndDate, GT5idguaranteestype, GT5AssetCode, GT5AssetDescription, GT5AssetLocation, GT5AssetAppraisedValue, GT5AssetRegistryExtLink, GT5idgteecustomertype, GT6ProvGuaranteeNo, GT6ProvSubjectNoGuarantor, GT6GuarantorName, GT6GuaranteedAmount, GT6idcurrencyGuarantee, GT6ValidityStartDate, GT6ValidityEndDate, GT6idguaranteestype, GT6AssetCode, GT6AssetDescription, GT6AssetLocation, GT6AssetAppraisedValue, GT6AssetRegistryExtLink, GT6idgteecustomertype, LS1ProvSubjectNoLink, LS1idciroleSubject, LS1NameLinkSubject, LS2ProvSubjectNoLink, LS2idciroleSubject, LS2NameLinkSubject, LS3ProvSubjectNoLink, LS3idciroleSubject, LS3NameLinkSubject, LS4ProvSubjectNoLink, LS4idciroleSubject, LS4NameLinkSubject, LS5ProvSubjectNoLink, LS5idciroleSubject, LS5NameLinkSubject, LS6ProvSubjectNoLink, LS6idciroleSubject, LS6NameLinkSubject, idloan, idclient, client_code, client_name, idgl4, loan_gl4_code, loan_short_name}
            rowcisa_inscontractRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcisa_inscontractRow)
            Return rowcisa_inscontractRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidinscontract(ByVal idinscontract As Integer) As lanlafen_inscontractRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidinscontract = MyBase.Columns("idinscontract")
            Me.columnRecordType = MyBase.Columns("RecordType")
            Me.columnProviderCode = MyBase.Columns("ProviderCode")
            Me.columnBranchCode = MyBase.Columns("BranchCode")
            Me.columnContractRefDate = MyBase.Columns("ContractRefDate")
            Me.columnProvSubjectNo = MyBase.Columns("ProvSubjectNo")
            Me.columnidcirole = MyBase.Columns("idcirole")
            Me.columnProvContractNo = MyBase.Columns("ProvContractNo")
            Me.columnidinstallmentcontracttype = MyBase.Columns("idinstallmentcontracttype")
            Me.columnidcontractphase = MyBase.Columns("idcontractphase")
            Me.columnidcicontractstatus = MyBase.Columns("idcicontractstatus")
            Me.columnidcurrency = MyBase.Columns("idcurrency")
            Me.columnidorigcurrency = MyBase.Columns("idorigcurrency")
            Me.columnContractStartDate = MyBase.Columns("ContractStartDate")
            Me.columnContractRequestDate = MyBase.Columns("ContractRequestDate")
            Me.columnContractEndPlannedDate = MyBase.Columns("ContractEndPlannedDate")
            Me.columnContractEndActualDate = MyBase.Columns("ContractEndActualDate")
            Me.columnLastPaymentDate = MyBase.Columns("LastPaymentDate")
            Me.columnidcireorgcredit = MyBase.Columns("idcireorgcredit")
            Me.columnidyesnoBoardResFlag = MyBase.Columns("idyesnoBoardResFlag")
            Me.columnFinancedAmount = MyBase.Columns("FinancedAmount")
            Me.columnInstallmentsNumber = MyBase.Columns("InstallmentsNumber")
            Me.columnidtxntype = MyBase.Columns("idtxntype")
            Me.columnidcreditpurpose = MyBase.Columns("idcreditpurpose")
            Me.columnidpaymentperiodicity = MyBase.Columns("idpaymentperiodicity")
            Me.columnidpaymentmethod = MyBase.Columns("idpaymentmethod")
            Me.columnMonthlyPaymentAmount = MyBase.Columns("MonthlyPaymentAmount")
            Me.columnFirstPaymentDate = MyBase.Columns("FirstPaymentDate")
            Me.columnLastPaymentAmount = MyBase.Columns("LastPaymentAmount")
            Me.columnNextPaymentDate = MyBase.Columns("NextPaymentDate")
            Me.columnNextPaymentAmount = MyBase.Columns("NextPaymentAmount")
            Me.columnOutstandingPaymentsNumber = MyBase.Columns("OutstandingPaymentsNumber")
            Me.columnOutstandingBalance = MyBase.Columns("OutstandingBalance")
            Me.columnOverduePaymentsNumber = MyBase.Columns("OverduePaymentsNumber")
            Me.columnOverduePaymentsAmount = MyBase.Columns("OverduePaymentsAmount")
            Me.columnidoverduedays = MyBase.Columns("idoverduedays")
            Me.columnidgoodtype = MyBase.Columns("idgoodtype")
            Me.columnGoodValue = MyBase.Columns("GoodValue")
            Me.columnidnewused = MyBase.Columns("idnewused")
            Me.columnGoodBrand = MyBase.Columns("GoodBrand")
            Me.columnManufacturingDate = MyBase.Columns("ManufacturingDate")
            Me.columnRegistrationNumber = MyBase.Columns("RegistrationNumber")
            Me.columnGT1ProvGuaranteeNo = MyBase.Columns("GT1ProvGuaranteeNo")
            Me.columnGT1ProvSubjectNoGuarantor = MyBase.Columns("GT1ProvSubjectNoGuarantor")
            Me.columnGT1GuarantorName = MyBase.Columns("GT1GuarantorName")
            Me.columnGT1GuaranteedAmount = MyBase.Columns("GT1GuaranteedAmount")
            Me.columnGT1idcurrencyGuarantee = MyBase.Columns("GT1idcurrencyGuarantee")
            Me.columnGT1ValidityStartDate = MyBase.Columns("GT1ValidityStartDate")
            Me.columnGT1ValidityEndDate = MyBase.Columns("GT1ValidityEndDate")
            Me.columnGT1idguaranteestype = MyBase.Columns("GT1idguaranteestype")
            Me.columnGT1AssetCode = MyBase.Columns("GT1AssetCode")
            Me.columnGT1AssetDescription = MyBase.Columns("GT1AssetDescription")
            Me.columnGT1AssetLocation = MyBase.Columns("GT1AssetLocation")
            Me.columnGT1AssetAppraisedValue = MyBase.Columns("GT1AssetAppraisedValue")
            Me.columnGT1AssetRegistryExtLink = MyBase.Columns("GT1AssetRegistryExtLink")
            Me.columnGT1idgteecustomertype = MyBase.Columns("GT1idgteecustomertype")
            Me.columnGT2ProvGuaranteeNo = MyBase.Columns("GT2ProvGuaranteeNo")
            Me.columnGT2ProvSubjectNoGuarantor = MyBase.Columns("GT2ProvSubjectNoGuarantor")
            Me.columnGT2GuarantorName = MyBase.Columns("GT2GuarantorName")
            Me.columnGT2GuaranteedAmount = MyBase.Columns("GT2GuaranteedAmount")
            Me.columnGT2idcurrencyGuarantee = MyBase.Columns("GT2idcurrencyGuarantee")
            Me.columnGT2ValidityStartDate = MyBase.Columns("GT2ValidityStartDate")
            Me.columnGT2ValidityEndDate = MyBase.Columns("GT2ValidityEndDate")
            Me.columnGT2idguaranteestype = MyBase.Columns("GT2idguaranteestype")
            Me.columnGT2AssetCode = MyBase.Columns("GT2AssetCode")
            Me.columnGT2AssetDescription = MyBase.Columns("GT2AssetDescription")
            Me.columnGT2AssetLocation = MyBase.Columns("GT2AssetLocation")
            Me.columnGT2AssetAppraisedValue = MyBase.Columns("GT2AssetAppraisedValue")
            Me.columnGT2AssetRegistryExtLink = MyBase.Columns("GT2AssetRegistryExtLink")
            Me.columnGT2idgteecustomertype = MyBase.Columns("GT2idgteecustomertype")
            Me.columnGT3ProvGuaranteeNo = MyBase.Columns("GT3ProvGuaranteeNo")
            Me.columnGT3ProvSubjectNoGuarantor = MyBase.Columns("GT3ProvSubjectNoGuarantor")
            Me.columnGT3GuarantorName = MyBase.Columns("GT3GuarantorName")
            Me.columnGT3GuaranteedAmount = MyBase.Columns("GT3GuaranteedAmount")
            Me.columnGT3idcurrencyGuarantee = MyBase.Columns("GT3idcurrencyGuarantee")
            Me.columnGT3ValidityStartDate = MyBase.Columns("GT3ValidityStartDate")
            Me.columnGT3ValidityEndDate = MyBase.Columns("GT3ValidityEndDate")
            Me.columnGT3idguaranteestype = MyBase.Columns("GT3idguaranteestype")
            Me.columnGT3AssetCode = MyBase.Columns("GT3AssetCode")
            Me.columnGT3AssetDescription = MyBase.Columns("GT3AssetDescription")
            Me.columnGT3AssetLocation = MyBase.Columns("GT3AssetLocation")
            Me.columnGT3AssetAppraisedValue = MyBase.Columns("GT3AssetAppraisedValue")
            Me.columnGT3AssetRegistryExtLink = MyBase.Columns("GT3AssetRegistryExtLink")
            Me.columnGT3idgteecustomertype = MyBase.Columns("GT3idgteecustomertype")
            Me.columnGT4ProvGuaranteeNo = MyBase.Columns("GT4ProvGuaranteeNo")
            Me.columnGT4ProvSubjectNoGuarantor = MyBase.Columns("GT4ProvSubjectNoGuarantor")
            Me.columnGT4GuarantorName = MyBase.Columns("GT4GuarantorName")
            Me.columnGT4GuaranteedAmount = MyBase.Columns("GT4GuaranteedAmount")
            Me.columnGT4idcurrencyGuarantee = MyBase.Columns("GT4idcurrencyGuarantee")
            Me.columnGT4ValidityStartDate = MyBase.Columns("GT4ValidityStartDate")
            Me.columnGT4ValidityEndDate = MyBase.Columns("GT4ValidityEndDate")
            Me.columnGT4idguaranteestype = MyBase.Columns("GT4idguaranteestype")
            Me.columnGT4AssetCode = MyBase.Columns("GT4AssetCode")
            Me.columnGT4AssetDescription = MyBase.Columns("GT4AssetDescription")
            Me.columnGT4AssetLocation = MyBase.Columns("GT4AssetLocation")
            Me.columnGT4AssetAppraisedValue = MyBase.Columns("GT4AssetAppraisedValue")
            Me.columnGT4AssetRegistryExtLink = MyBase.Columns("GT4AssetRegistryExtLink")
            Me.columnGT4idgteecustomertype = MyBase.Columns("GT4idgteecustomertype")
            Me.columnGT5ProvGuaranteeNo = MyBase.Columns("GT5ProvGuaranteeNo")
            Me.columnGT5ProvSubjectNoGuarantor = MyBase.Columns("GT5ProvSubjectNoGuarantor")
            Me.columnGT5GuarantorName = MyBase.Columns("GT5GuarantorName")
            Me.columnGT5GuaranteedAmount = MyBase.Columns("GT5GuaranteedAmount")
            Me.columnGT5idcurrencyGuarantee = MyBase.Columns("GT5idcurrencyGuarantee")
            Me.columnGT5ValidityStartDate = MyBase.Columns("GT5ValidityStartDate")
            Me.columnGT5ValidityEndDate = MyBase.Columns("GT5ValidityEndDate")
            Me.columnGT5idguaranteestype = MyBase.Columns("GT5idguaranteestype")
            Me.columnGT5AssetCode = MyBase.Columns("GT5AssetCode")
            Me.columnGT5AssetDescription = MyBase.Columns("GT5AssetDescription")
            Me.columnGT5AssetLocation = MyBase.Columns("GT5AssetLocation")
            Me.columnGT5AssetAppraisedValue = MyBase.Columns("GT5AssetAppraisedValue")
            Me.columnGT5AssetRegistryExtLink = MyBase.Columns("GT5AssetRegistryExtLink")
            Me.columnGT5idgteecustomertype = MyBase.Columns("GT5idgteecustomertype")
            Me.columnGT6ProvGuaranteeNo = MyBase.Columns("GT6ProvGuaranteeNo")
            Me.columnGT6ProvSubjectNoGuarantor = MyBase.Columns("GT6ProvSubjectNoGuarantor")
            Me.columnGT6GuarantorName = MyBase.Columns("GT6GuarantorName")
            Me.columnGT6GuaranteedAmount = MyBase.Columns("GT6GuaranteedAmount")
            Me.columnGT6idcurrencyGuarantee = MyBase.Columns("GT6idcurrencyGuarantee")
            Me.columnGT6ValidityStartDate = MyBase.Columns("GT6ValidityStartDate")
            Me.columnGT6ValidityEndDate = MyBase.Columns("GT6ValidityEndDate")
            Me.columnGT6idguaranteestype = MyBase.Columns("GT6idguaranteestype")
            Me.columnGT6AssetCode = MyBase.Columns("GT6AssetCode")
            Me.columnGT6AssetDescription = MyBase.Columns("GT6AssetDescription")
            Me.columnGT6AssetLocation = MyBase.Columns("GT6AssetLocation")
            Me.columnGT6AssetAppraisedValue = MyBase.Columns("GT6AssetAppraisedValue")
            Me.columnGT6AssetRegistryExtLink = MyBase.Columns("GT6AssetRegistryExtLink")
            Me.columnGT6idgteecustomertype = MyBase.Columns("GT6idgteecustomertype")
            Me.columnLS1ProvSubjectNoLink = MyBase.Columns("LS1ProvSubjectNoLink")
            Me.columnLS1idciroleSubject = MyBase.Columns("LS1idciroleSubject")
            Me.columnLS1NameLinkSubject = MyBase.Columns("LS1NameLinkSubject")
            Me.columnLS2ProvSubjectNoLink = MyBase.Columns("LS2ProvSubjectNoLink")
            Me.columnLS2idciroleSubject = MyBase.Columns("LS2idciroleSubject")
            Me.columnLS2NameLinkSubject = MyBase.Columns("LS2NameLinkSubject")
            Me.columnLS3ProvSubjectNoLink = MyBase.Columns("LS3ProvSubjectNoLink")
            Me.columnLS3idciroleSubject = MyBase.Columns("LS3idciroleSubject")
            Me.columnLS3NameLinkSubject = MyBase.Columns("LS3NameLinkSubject")
            Me.columnLS4ProvSubjectNoLink = MyBase.Columns("LS4ProvSubjectNoLink")
            Me.columnLS4idciroleSubject = MyBase.Columns("LS4idciroleSubject")
            Me.columnLS4NameLinkSubject = MyBase.Columns("LS4NameLinkSubject")
            Me.columnLS5ProvSubjectNoLink = MyBase.Columns("LS5ProvSubjectNoLink")
            Me.columnLS5idciroleSubject = MyBase.Columns("LS5idciroleSubject")
            Me.columnLS5NameLinkSubject = MyBase.Columns("LS5NameLinkSubject")
            Me.columnLS6ProvSubjectNoLink = MyBase.Columns("LS6ProvSubjectNoLink")
            Me.columnLS6idciroleSubject = MyBase.Columns("LS6idciroleSubject")
            Me.columnLS6NameLinkSubject = MyBase.Columns("LS6NameLinkSubject")
            Me.columnidloan = MyBase.Columns("idloan")
            Me.columnidclient = MyBase.Columns("idclient")
            Me.columnclient_code = MyBase.Columns("client_code")
            Me.columnclient_name = MyBase.Columns("client_name")
            Me.columnidgl4 = MyBase.Columns("idgl4")
            Me.columnloan_gl4_code = MyBase.Columns("loan_gl4_code")
            Me.columnloan_short_name = MyBase.Columns("loan_short_name")
        End Sub
        
    End Class
    
End Class
