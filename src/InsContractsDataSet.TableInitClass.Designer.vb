Partial Public Class InsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_inscontractDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_inscontractRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidinscontract = New Global.System.Data.DataColumn("idinscontract", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidinscontract)
            Me.columnRecordType = New Global.System.Data.DataColumn("RecordType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordType)
            Me.columnProviderCode = New Global.System.Data.DataColumn("ProviderCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProviderCode)
            Me.columnBranchCode = New Global.System.Data.DataColumn("BranchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchCode)
            Me.columnContractRefDate = New Global.System.Data.DataColumn("ContractRefDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractRefDate)
            Me.columnProvSubjectNo = New Global.System.Data.DataColumn("ProvSubjectNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvSubjectNo)
            Me.columnidcirole = New Global.System.Data.DataColumn("idcirole", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcirole)
            Me.columnProvContractNo = New Global.System.Data.DataColumn("ProvContractNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvContractNo)
            Me.columnidinstallmentcontracttype = New Global.System.Data.DataColumn("idinstallmentcontracttype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidinstallmentcontracttype)
            Me.columnidcontractphase = New Global.System.Data.DataColumn("idcontractphase", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcontractphase)
            Me.columnidcicontractstatus = New Global.System.Data.DataColumn("idcicontractstatus", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcicontractstatus)
            Me.columnidcurrency = New Global.System.Data.DataColumn("idcurrency", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcurrency)
            Me.columnidorigcurrency = New Global.System.Data.DataColumn("idorigcurrency", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidorigcurrency)
            Me.columnContractStartDate = New Global.System.Data.DataColumn("ContractStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractStartDate)
            Me.columnContractRequestDate = New Global.System.Data.DataColumn("ContractRequestDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractRequestDate)
            Me.columnContractEndPlannedDate = New Global.System.Data.DataColumn("ContractEndPlannedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractEndPlannedDate)
            Me.columnContractEndActualDate = New Global.System.Data.DataColumn("ContractEndActualDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractEndActualDate)
            Me.columnLastPaymentDate = New Global.System.Data.DataColumn("LastPaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPaymentDate)
            Me.columnidcireorgcredit = New Global.System.Data.DataColumn("idcireorgcredit", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcireorgcredit)
            Me.columnidyesnoBoardResFlag = New Global.System.Data.DataColumn("idyesnoBoardResFlag", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidyesnoBoardResFlag)
            Me.columnFinancedAmount = New Global.System.Data.DataColumn("FinancedAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinancedAmount)
            Me.columnInstallmentsNumber = New Global.System.Data.DataColumn("InstallmentsNumber", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallmentsNumber)
            Me.columnidtxntype = New Global.System.Data.DataColumn("idtxntype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidtxntype)
            Me.columnidcreditpurpose = New Global.System.Data.DataColumn("idcreditpurpose", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcreditpurpose)
            Me.columnidpaymentperiodicity = New Global.System.Data.DataColumn("idpaymentperiodicity", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidpaymentperiodicity)
            Me.columnidpaymentmethod = New Global.System.Data.DataColumn("idpaymentmethod", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidpaymentmethod)
            Me.columnMonthlyPaymentAmount = New Global.System.Data.DataColumn("MonthlyPaymentAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthlyPaymentAmount)
            Me.columnFirstPaymentDate = New Global.System.Data.DataColumn("FirstPaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstPaymentDate)
            Me.columnLastPaymentAmount = New Global.System.Data.DataColumn("LastPaymentAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPaymentAmount)
            Me.columnNextPaymentDate = New Global.System.Data.DataColumn("NextPaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextPaymentDate)
            Me.columnNextPaymentAmount = New Global.System.Data.DataColumn("NextPaymentAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextPaymentAmount)
            Me.columnOutstandingPaymentsNumber = New Global.System.Data.DataColumn("OutstandingPaymentsNumber", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutstandingPaymentsNumber)
            Me.columnOutstandingBalance = New Global.System.Data.DataColumn("OutstandingBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutstandingBalance)
            Me.columnOverduePaymentsNumber = New Global.System.Data.DataColumn("OverduePaymentsNumber", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverduePaymentsNumber)
            Me.columnOverduePaymentsAmount = New Global.System.Data.DataColumn("OverduePaymentsAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverduePaymentsAmount)
            Me.columnidoverduedays = New Global.System.Data.DataColumn("idoverduedays", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidoverduedays)
            Me.columnidgoodtype = New Global.System.Data.DataColumn("idgoodtype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidgoodtype)
            Me.columnGoodValue = New Global.System.Data.DataColumn("GoodValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoodValue)
            Me.columnidnewused = New Global.System.Data.DataColumn("idnewused", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidnewused)
            Me.columnGoodBrand = New Global.System.Data.DataColumn("GoodBrand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoodBrand)
            Me.columnManufacturingDate = New Global.System.Data.DataColumn("ManufacturingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManufacturingDate)
            Me.columnRegistrationNumber = New Global.System.Data.DataColumn("RegistrationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationNumber)
            Me.columnGT1ProvGuaranteeNo = New Global.System.Data.DataColumn("GT1ProvGuaranteeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1ProvGuaranteeNo)
            Me.columnGT1ProvSubjectNoGuarantor = New Global.System.Data.DataColumn("GT1ProvSubjectNoGuarantor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1ProvSubjectNoGuarantor)
            Me.columnGT1GuarantorName = New Global.System.Data.DataColumn("GT1GuarantorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1GuarantorName)
            Me.columnGT1GuaranteedAmount = New Global.System.Data.DataColumn("GT1GuaranteedAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1GuaranteedAmount)
            Me.columnGT1idcurrencyGuarantee = New Global.System.Data.DataColumn("GT1idcurrencyGuarantee", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1idcurrencyGuarantee)
            Me.columnGT1ValidityStartDate = New Global.System.Data.DataColumn("GT1ValidityStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1ValidityStartDate)
            Me.columnGT1ValidityEndDate = New Global.System.Data.DataColumn("GT1ValidityEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1ValidityEndDate)
            Me.columnGT1idguaranteestype = New Global.System.Data.DataColumn("GT1idguaranteestype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1idguaranteestype)
            Me.columnGT1AssetCode = New Global.System.Data.DataColumn("GT1AssetCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1AssetCode)
            Me.columnGT1AssetDescription = New Global.System.Data.DataColumn("GT1AssetDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1AssetDescription)
            Me.columnGT1AssetLocation = New Global.System.Data.DataColumn("GT1AssetLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1AssetLocation)
            Me.columnGT1AssetAppraisedValue = New Global.System.Data.DataColumn("GT1AssetAppraisedValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1AssetAppraisedValue)
            Me.columnGT1AssetRegistryExtLink = New Global.System.Data.DataColumn("GT1AssetRegistryExtLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1AssetRegistryExtLink)
            Me.columnGT1idgteecustomertype = New Global.System.Data.DataColumn("GT1idgteecustomertype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT1idgteecustomertype)
            Me.columnGT2ProvGuaranteeNo = New Global.System.Data.DataColumn("GT2ProvGuaranteeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2ProvGuaranteeNo)
            Me.columnGT2ProvSubjectNoGuarantor = New Global.System.Data.DataColumn("GT2ProvSubjectNoGuarantor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2ProvSubjectNoGuarantor)
            Me.columnGT2GuarantorName = New Global.System.Data.DataColumn("GT2GuarantorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2GuarantorName)
            Me.columnGT2GuaranteedAmount = New Global.System.Data.DataColumn("GT2GuaranteedAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2GuaranteedAmount)
            Me.columnGT2idcurrencyGuarantee = New Global.System.Data.DataColumn("GT2idcurrencyGuarantee", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2idcurrencyGuarantee)
            Me.columnGT2ValidityStartDate = New Global.System.Data.DataColumn("GT2ValidityStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2ValidityStartDate)
            Me.columnGT2ValidityEndDate = New Global.System.Data.DataColumn("GT2ValidityEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2ValidityEndDate)
            Me.columnGT2idguaranteestype = New Global.System.Data.DataColumn("GT2idguaranteestype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2idguaranteestype)
            Me.columnGT2AssetCode = New Global.System.Data.DataColumn("GT2AssetCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2AssetCode)
            Me.columnGT2AssetDescription = New Global.System.Data.DataColumn("GT2AssetDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2AssetDescription)
            Me.columnGT2AssetLocation = New Global.System.Data.DataColumn("GT2AssetLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2AssetLocation)
            Me.columnGT2AssetAppraisedValue = New Global.System.Data.DataColumn("GT2AssetAppraisedValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2AssetAppraisedValue)
            Me.columnGT2AssetRegistryExtLink = New Global.System.Data.DataColumn("GT2AssetRegistryExtLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2AssetRegistryExtLink)
            Me.columnGT2idgteecustomertype = New Global.System.Data.DataColumn("GT2idgteecustomertype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT2idgteecustomertype)
            Me.columnGT3ProvGuaranteeNo = New Global.System.Data.DataColumn("GT3ProvGuaranteeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3ProvGuaranteeNo)
            Me.columnGT3ProvSubjectNoGuarantor = New Global.System.Data.DataColumn("GT3ProvSubjectNoGuarantor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3ProvSubjectNoGuarantor)
            Me.columnGT3GuarantorName = New Global.System.Data.DataColumn("GT3GuarantorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3GuarantorName)
            Me.columnGT3GuaranteedAmount = New Global.System.Data.DataColumn("GT3GuaranteedAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3GuaranteedAmount)
            Me.columnGT3idcurrencyGuarantee = New Global.System.Data.DataColumn("GT3idcurrencyGuarantee", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3idcurrencyGuarantee)
            Me.columnGT3ValidityStartDate = New Global.System.Data.DataColumn("GT3ValidityStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3ValidityStartDate)
            Me.columnGT3ValidityEndDate = New Global.System.Data.DataColumn("GT3ValidityEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3ValidityEndDate)
            Me.columnGT3idguaranteestype = New Global.System.Data.DataColumn("GT3idguaranteestype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3idguaranteestype)
            Me.columnGT3AssetCode = New Global.System.Data.DataColumn("GT3AssetCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3AssetCode)
            Me.columnGT3AssetDescription = New Global.System.Data.DataColumn("GT3AssetDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3AssetDescription)
            Me.columnGT3AssetLocation = New Global.System.Data.DataColumn("GT3AssetLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3AssetLocation)
            Me.columnGT3AssetAppraisedValue = New Global.System.Data.DataColumn("GT3AssetAppraisedValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3AssetAppraisedValue)
            Me.columnGT3AssetRegistryExtLink = New Global.System.Data.DataColumn("GT3AssetRegistryExtLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3AssetRegistryExtLink)
            Me.columnGT3idgteecustomertype = New Global.System.Data.DataColumn("GT3idgteecustomertype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT3idgteecustomertype)
            Me.columnGT4ProvGuaranteeNo = New Global.System.Data.DataColumn("GT4ProvGuaranteeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4ProvGuaranteeNo)
            Me.columnGT4ProvSubjectNoGuarantor = New Global.System.Data.DataColumn("GT4ProvSubjectNoGuarantor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4ProvSubjectNoGuarantor)
            Me.columnGT4GuarantorName = New Global.System.Data.DataColumn("GT4GuarantorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4GuarantorName)
            Me.columnGT4GuaranteedAmount = New Global.System.Data.DataColumn("GT4GuaranteedAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4GuaranteedAmount)
            Me.columnGT4idcurrencyGuarantee = New Global.System.Data.DataColumn("GT4idcurrencyGuarantee", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4idcurrencyGuarantee)
            Me.columnGT4ValidityStartDate = New Global.System.Data.DataColumn("GT4ValidityStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4ValidityStartDate)
            Me.columnGT4ValidityEndDate = New Global.System.Data.DataColumn("GT4ValidityEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4ValidityEndDate)
            Me.columnGT4idguaranteestype = New Global.System.Data.DataColumn("GT4idguaranteestype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4idguaranteestype)
            Me.columnGT4AssetCode = New Global.System.Data.DataColumn("GT4AssetCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4AssetCode)
            Me.columnGT4AssetDescription = New Global.System.Data.DataColumn("GT4AssetDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4AssetDescription)
            Me.columnGT4AssetLocation = New Global.System.Data.DataColumn("GT4AssetLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4AssetLocation)
            Me.columnGT4AssetAppraisedValue = New Global.System.Data.DataColumn("GT4AssetAppraisedValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4AssetAppraisedValue)
            Me.columnGT4AssetRegistryExtLink = New Global.System.Data.DataColumn("GT4AssetRegistryExtLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4AssetRegistryExtLink)
            Me.columnGT4idgteecustomertype = New Global.System.Data.DataColumn("GT4idgteecustomertype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT4idgteecustomertype)
            Me.columnGT5ProvGuaranteeNo = New Global.System.Data.DataColumn("GT5ProvGuaranteeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5ProvGuaranteeNo)
            Me.columnGT5ProvSubjectNoGuarantor = New Global.System.Data.DataColumn("GT5ProvSubjectNoGuarantor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5ProvSubjectNoGuarantor)
            Me.columnGT5GuarantorName = New Global.System.Data.DataColumn("GT5GuarantorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5GuarantorName)
            Me.columnGT5GuaranteedAmount = New Global.System.Data.DataColumn("GT5GuaranteedAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5GuaranteedAmount)
            Me.columnGT5idcurrencyGuarantee = New Global.System.Data.DataColumn("GT5idcurrencyGuarantee", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5idcurrencyGuarantee)
            Me.columnGT5ValidityStartDate = New Global.System.Data.DataColumn("GT5ValidityStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5ValidityStartDate)
            Me.columnGT5ValidityEndDate = New Global.System.Data.DataColumn("GT5ValidityEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5ValidityEndDate)
            Me.columnGT5idguaranteestype = New Global.System.Data.DataColumn("GT5idguaranteestype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5idguaranteestype)
            Me.columnGT5AssetCode = New Global.System.Data.DataColumn("GT5AssetCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5AssetCode)
            Me.columnGT5AssetDescription = New Global.System.Data.DataColumn("GT5AssetDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5AssetDescription)
            Me.columnGT5AssetLocation = New Global.System.Data.DataColumn("GT5AssetLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5AssetLocation)
            Me.columnGT5AssetAppraisedValue = New Global.System.Data.DataColumn("GT5AssetAppraisedValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5AssetAppraisedValue)
            Me.columnGT5AssetRegistryExtLink = New Global.System.Data.DataColumn("GT5AssetRegistryExtLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5AssetRegistryExtLink)
            Me.columnGT5idgteecustomertype = New Global.System.Data.DataColumn("GT5idgteecustomertype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT5idgteecustomertype)
            Me.columnGT6ProvGuaranteeNo = New Global.System.Data.DataColumn("GT6ProvGuaranteeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6ProvGuaranteeNo)
            Me.columnGT6ProvSubjectNoGuarantor = New Global.System.Data.DataColumn("GT6ProvSubjectNoGuarantor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6ProvSubjectNoGuarantor)
            Me.columnGT6GuarantorName = New Global.System.Data.DataColumn("GT6GuarantorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6GuarantorName)
            Me.columnGT6GuaranteedAmount = New Global.System.Data.DataColumn("GT6GuaranteedAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6GuaranteedAmount)
            Me.columnGT6idcurrencyGuarantee = New Global.System.Data.DataColumn("GT6idcurrencyGuarantee", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6idcurrencyGuarantee)
            Me.columnGT6ValidityStartDate = New Global.System.Data.DataColumn("GT6ValidityStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6ValidityStartDate)
            Me.columnGT6ValidityEndDate = New Global.System.Data.DataColumn("GT6ValidityEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6ValidityEndDate)
            Me.columnGT6idguaranteestype = New Global.System.Data.DataColumn("GT6idguaranteestype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6idguaranteestype)
            Me.columnGT6AssetCode = New Global.System.Data.DataColumn("GT6AssetCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6AssetCode)
            Me.columnGT6AssetDescription = New Global.System.Data.DataColumn("GT6AssetDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6AssetDescription)
            Me.columnGT6AssetLocation = New Global.System.Data.DataColumn("GT6AssetLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6AssetLocation)
            Me.columnGT6AssetAppraisedValue = New Global.System.Data.DataColumn("GT6AssetAppraisedValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6AssetAppraisedValue)
            Me.columnGT6AssetRegistryExtLink = New Global.System.Data.DataColumn("GT6AssetRegistryExtLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6AssetRegistryExtLink)
            Me.columnGT6idgteecustomertype = New Global.System.Data.DataColumn("GT6idgteecustomertype", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGT6idgteecustomertype)
            Me.columnLS1ProvSubjectNoLink = New Global.System.Data.DataColumn("LS1ProvSubjectNoLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS1ProvSubjectNoLink)
            Me.columnLS1idciroleSubject = New Global.System.Data.DataColumn("LS1idciroleSubject", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS1idciroleSubject)
            Me.columnLS1NameLinkSubject = New Global.System.Data.DataColumn("LS1NameLinkSubject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS1NameLinkSubject)
            Me.columnLS2ProvSubjectNoLink = New Global.System.Data.DataColumn("LS2ProvSubjectNoLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS2ProvSubjectNoLink)
            Me.columnLS2idciroleSubject = New Global.System.Data.DataColumn("LS2idciroleSubject", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS2idciroleSubject)
            Me.columnLS2NameLinkSubject = New Global.System.Data.DataColumn("LS2NameLinkSubject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS2NameLinkSubject)
            Me.columnLS3ProvSubjectNoLink = New Global.System.Data.DataColumn("LS3ProvSubjectNoLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS3ProvSubjectNoLink)
            Me.columnLS3idciroleSubject = New Global.System.Data.DataColumn("LS3idciroleSubject", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS3idciroleSubject)
            Me.columnLS3NameLinkSubject = New Global.System.Data.DataColumn("LS3NameLinkSubject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS3NameLinkSubject)
            Me.columnLS4ProvSubjectNoLink = New Global.System.Data.DataColumn("LS4ProvSubjectNoLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS4ProvSubjectNoLink)
            Me.columnLS4idciroleSubject = New Global.System.Data.DataColumn("LS4idciroleSubject", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS4idciroleSubject)
            Me.columnLS4NameLinkSubject = New Global.System.Data.DataColumn("LS4NameLinkSubject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS4NameLinkSubject)
            Me.columnLS5ProvSubjectNoLink = New Global.System.Data.DataColumn("LS5ProvSubjectNoLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS5ProvSubjectNoLink)
            Me.columnLS5idciroleSubject = New Global.System.Data.DataColumn("LS5idciroleSubject", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS5idciroleSubject)
            Me.columnLS5NameLinkSubject = New Global.System.Data.DataColumn("LS5NameLinkSubject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS5NameLinkSubject)
            Me.columnLS6ProvSubjectNoLink = New Global.System.Data.DataColumn("LS6ProvSubjectNoLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS6ProvSubjectNoLink)
            Me.columnLS6idciroleSubject = New Global.System.Data.DataColumn("LS6idciroleSubject", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS6idciroleSubject)
            Me.columnLS6NameLinkSubject = New Global.System.Data.DataColumn("LS6NameLinkSubject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS6NameLinkSubject)
            Me.columnidloan = New Global.System.Data.DataColumn("idloan", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidloan)
            Me.columnidclient = New Global.System.Data.DataColumn("idclient", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidclient)
            Me.columnclient_code = New Global.System.Data.DataColumn("client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_code)
            Me.columnclient_name = New Global.System.Data.DataColumn("client_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_name)
            Me.columnidgl4 = New Global.System.Data.DataColumn("idgl4", GetType(UShort), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidgl4)
            Me.columnloan_gl4_code = New Global.System.Data.DataColumn("loan_gl4_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloan_gl4_code)
            Me.columnloan_short_name = New Global.System.Data.DataColumn("loan_short_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloan_short_name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidinscontract}, true))
            Me.columnidinscontract.AutoIncrement = true
            Me.columnidinscontract.AllowDBNull = false
            Me.columnidinscontract.ReadOnly = true
            Me.columnidinscontract.Unique = true
            Me.columnRecordType.MaxLength = 2
            Me.columnProviderCode.MaxLength = 8
            Me.columnBranchCode.MaxLength = 5
            Me.columnProvSubjectNo.MaxLength = 38
            Me.columnProvContractNo.MaxLength = 38
            Me.columnFinancedAmount.MaxLength = 15
            Me.columnMonthlyPaymentAmount.MaxLength = 15
            Me.columnLastPaymentAmount.MaxLength = 15
            Me.columnNextPaymentAmount.MaxLength = 15
            Me.columnOutstandingBalance.MaxLength = 15
            Me.columnOverduePaymentsAmount.MaxLength = 15
            Me.columnGoodValue.MaxLength = 15
            Me.columnGoodBrand.MaxLength = 100
            Me.columnRegistrationNumber.MaxLength = 20
            Me.columnGT1ProvGuaranteeNo.MaxLength = 38
            Me.columnGT1ProvSubjectNoGuarantor.MaxLength = 38
            Me.columnGT1GuarantorName.MaxLength = 220
            Me.columnGT1GuaranteedAmount.MaxLength = 15
            Me.columnGT1AssetCode.MaxLength = 20
            Me.columnGT1AssetDescription.MaxLength = 160
            Me.columnGT1AssetLocation.MaxLength = 200
            Me.columnGT1AssetAppraisedValue.MaxLength = 15
            Me.columnGT1AssetRegistryExtLink.MaxLength = 100
            Me.columnGT2ProvGuaranteeNo.MaxLength = 38
            Me.columnGT2ProvSubjectNoGuarantor.MaxLength = 38
            Me.columnGT2GuarantorName.MaxLength = 220
            Me.columnGT2GuaranteedAmount.MaxLength = 15
            Me.columnGT2AssetCode.MaxLength = 20
            Me.columnGT2AssetDescription.MaxLength = 160
            Me.columnGT2AssetLocation.MaxLength = 200
            Me.columnGT2AssetAppraisedValue.MaxLength = 15
            Me.columnGT2AssetRegistryExtLink.MaxLength = 100
            Me.columnGT3ProvGuaranteeNo.MaxLength = 38
            Me.columnGT3ProvSubjectNoGuarantor.MaxLength = 38
            Me.columnGT3GuarantorName.MaxLength = 220
            Me.columnGT3GuaranteedAmount.MaxLength = 15
            Me.columnGT3AssetCode.MaxLength = 20
            Me.columnGT3AssetDescription.MaxLength = 160
            Me.columnGT3AssetLocation.MaxLength = 200
            Me.columnGT3AssetAppraisedValue.MaxLength = 15
            Me.columnGT3AssetRegistryExtLink.MaxLength = 100
            Me.columnGT4ProvGuaranteeNo.MaxLength = 38
            Me.columnGT4ProvSubjectNoGuarantor.MaxLength = 38
            Me.columnGT4GuarantorName.MaxLength = 220
            Me.columnGT4GuaranteedAmount.MaxLength = 15
            Me.columnGT4AssetCode.MaxLength = 20
            Me.columnGT4AssetDescription.MaxLength = 160
            Me.columnGT4AssetLocation.MaxLength = 200
            Me.columnGT4AssetAppraisedValue.MaxLength = 15
            Me.columnGT4AssetRegistryExtLink.MaxLength = 100
            Me.columnGT5ProvGuaranteeNo.MaxLength = 38
            Me.columnGT5ProvSubjectNoGuarantor.MaxLength = 38
            Me.columnGT5GuarantorName.MaxLength = 220
            Me.columnGT5GuaranteedAmount.MaxLength = 15
            Me.columnGT5AssetCode.MaxLength = 20
            Me.columnGT5AssetDescription.MaxLength = 160
            Me.columnGT5AssetLocation.MaxLength = 200
            Me.columnGT5AssetAppraisedValue.MaxLength = 15
            Me.columnGT5AssetRegistryExtLink.MaxLength = 100
            Me.columnGT6ProvGuaranteeNo.MaxLength = 38
            Me.columnGT6ProvSubjectNoGuarantor.MaxLength = 38
            Me.columnGT6GuarantorName.MaxLength = 220
            Me.columnGT6GuaranteedAmount.MaxLength = 15
            Me.columnGT6AssetCode.MaxLength = 20
            Me.columnGT6AssetDescription.MaxLength = 160
            Me.columnGT6AssetLocation.MaxLength = 200
            Me.columnGT6AssetAppraisedValue.MaxLength = 15
            Me.columnGT6AssetRegistryExtLink.MaxLength = 100
            Me.columnLS1ProvSubjectNoLink.MaxLength = 38
            Me.columnLS1NameLinkSubject.MaxLength = 220
            Me.columnLS2ProvSubjectNoLink.MaxLength = 38
            Me.columnLS2NameLinkSubject.MaxLength = 220
            Me.columnLS3ProvSubjectNoLink.MaxLength = 38
            Me.columnLS3NameLinkSubject.MaxLength = 220
            Me.columnLS4ProvSubjectNoLink.MaxLength = 38
            Me.columnLS4NameLinkSubject.MaxLength = 220
            Me.columnLS5ProvSubjectNoLink.MaxLength = 38
            Me.columnLS5NameLinkSubject.MaxLength = 220
            Me.columnLS6ProvSubjectNoLink.MaxLength = 38
            Me.columnLS6NameLinkSubject.MaxLength = 220
            Me.columnclient_name.MaxLength = 60
            Me.columnloan_gl4_code.MaxLength = 8
            Me.columnloan_short_name.MaxLength = 15
        End Sub
        
    End Class
    
End Class
