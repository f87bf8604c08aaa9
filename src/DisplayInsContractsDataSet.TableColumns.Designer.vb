Partial Public Class DisplayInsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_inscontractDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_inscontractRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idgoodtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidgoodtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GoodValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoodValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idnewusedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidnewused
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GoodBrandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoodBrand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ManufacturingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManufacturingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegistrationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1ProvGuaranteeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1ProvGuaranteeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1ProvSubjectNoGuarantorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1ProvSubjectNoGuarantor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1GuarantorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1GuarantorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1GuaranteedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1GuaranteedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1idcurrencyGuaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1idcurrencyGuarantee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1ValidityStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1ValidityStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1ValidityEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1ValidityEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1idguaranteestypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1idguaranteestype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1AssetCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1AssetCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1AssetDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1AssetDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1AssetLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1AssetLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1AssetAppraisedValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1AssetAppraisedValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1AssetRegistryExtLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1AssetRegistryExtLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT1idgteecustomertypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT1idgteecustomertype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2ProvGuaranteeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2ProvGuaranteeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2ProvSubjectNoGuarantorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2ProvSubjectNoGuarantor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2GuarantorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2GuarantorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2GuaranteedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2GuaranteedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2idcurrencyGuaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2idcurrencyGuarantee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2ValidityStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2ValidityStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2ValidityEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2ValidityEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2idguaranteestypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2idguaranteestype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2AssetCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2AssetCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2AssetDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2AssetDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2AssetLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2AssetLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2AssetAppraisedValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2AssetAppraisedValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2AssetRegistryExtLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2AssetRegistryExtLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT2idgteecustomertypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT2idgteecustomertype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3ProvGuaranteeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3ProvGuaranteeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3ProvSubjectNoGuarantorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3ProvSubjectNoGuarantor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3GuarantorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3GuarantorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3GuaranteedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3GuaranteedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3idcurrencyGuaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3idcurrencyGuarantee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3ValidityStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3ValidityStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3ValidityEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3ValidityEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3idguaranteestypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3idguaranteestype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3AssetCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3AssetCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3AssetDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3AssetDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3AssetLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3AssetLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3AssetAppraisedValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3AssetAppraisedValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3AssetRegistryExtLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3AssetRegistryExtLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT3idgteecustomertypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT3idgteecustomertype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4ProvGuaranteeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4ProvGuaranteeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4ProvSubjectNoGuarantorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4ProvSubjectNoGuarantor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4GuarantorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4GuarantorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4GuaranteedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4GuaranteedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4idcurrencyGuaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4idcurrencyGuarantee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4ValidityStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4ValidityStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4ValidityEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4ValidityEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4idguaranteestypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4idguaranteestype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4AssetCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4AssetCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4AssetDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4AssetDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4AssetLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4AssetLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4AssetAppraisedValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4AssetAppraisedValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4AssetRegistryExtLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4AssetRegistryExtLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT4idgteecustomertypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT4idgteecustomertype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5ProvGuaranteeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5ProvGuaranteeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5ProvSubjectNoGuarantorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5ProvSubjectNoGuarantor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5GuarantorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5GuarantorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5GuaranteedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5GuaranteedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5idcurrencyGuaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5idcurrencyGuarantee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5ValidityStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5ValidityStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5ValidityEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5ValidityEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5idguaranteestypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5idguaranteestype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5AssetCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5AssetCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5AssetDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5AssetDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5AssetLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5AssetLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5AssetAppraisedValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5AssetAppraisedValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5AssetRegistryExtLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5AssetRegistryExtLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT5idgteecustomertypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT5idgteecustomertype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6ProvGuaranteeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6ProvGuaranteeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6ProvSubjectNoGuarantorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6ProvSubjectNoGuarantor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6GuarantorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6GuarantorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6GuaranteedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6GuaranteedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6idcurrencyGuaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6idcurrencyGuarantee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6ValidityStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6ValidityStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6ValidityEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6ValidityEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6idguaranteestypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6idguaranteestype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6AssetCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6AssetCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6AssetDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6AssetDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6AssetLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6AssetLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6AssetAppraisedValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6AssetAppraisedValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6AssetRegistryExtLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6AssetRegistryExtLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GT6idgteecustomertypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGT6idgteecustomertype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS1ProvSubjectNoLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS1ProvSubjectNoLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS1idciroleSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS1idciroleSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS1NameLinkSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS1NameLinkSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS2ProvSubjectNoLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS2ProvSubjectNoLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS2idciroleSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS2idciroleSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS2NameLinkSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS2NameLinkSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS3ProvSubjectNoLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS3ProvSubjectNoLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS3idciroleSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS3idciroleSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS3NameLinkSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS3NameLinkSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS4ProvSubjectNoLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS4ProvSubjectNoLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS4idciroleSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS4idciroleSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS4NameLinkSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS4NameLinkSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS5ProvSubjectNoLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS5ProvSubjectNoLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS5idciroleSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS5idciroleSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS5NameLinkSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS5NameLinkSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS6ProvSubjectNoLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS6ProvSubjectNoLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS6idciroleSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS6idciroleSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LS6NameLinkSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS6NameLinkSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_ciroleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_cirole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_instcontypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_instcontype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_contractphaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_contractphase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_cicontractstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_cicontractstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrencyValue1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyValue1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrencyValue2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyValue2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_cireorgcreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_cireorgcredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_yesnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_yesno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_txntypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_txntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_creditpurposeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_creditpurpose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_paymentperiodicityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_paymentperiodicity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_paymentmethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_paymentmethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_overduedaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_overduedays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_goodtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_goodtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_newusedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_newused
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrencyValue3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyValue3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GuaranteeType1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeType1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GuaranteeCustType1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeCustType1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrencyValue4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyValue4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GuaranteeType2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeType2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GuaranteeCustType2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeCustType2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrencyValue5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyValue5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GuaranteeType3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeType3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GuaranteeCustType3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeCustType3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrencyValue6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyValue6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GuaranteeType4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeType4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GuaranteeCustType4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeCustType4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrencyValue7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyValue7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GuaranteeType5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeType5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GuaranteeCustType5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeCustType5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrencyValue8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyValue8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GuaranteeType6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeType6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GuaranteeCustType6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteeCustType6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkedSubjectRole1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkedSubjectRole1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkedSubjectRole2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkedSubjectRole2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkedSubjectRole3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkedSubjectRole3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkedSubjectRole4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkedSubjectRole4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkedSubjectRole5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkedSubjectRole5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkedSubjectRole6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkedSubjectRole6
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_inscontractRow
            Get
                Return CType(Me.Rows(index),lanlafen_inscontractRow)
            End Get
        End Property
        
    End Class
    
End Class
