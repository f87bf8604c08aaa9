Option Strict Off
Option Explicit On

Partial Public Class DisplayInsContractsDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class lanlafen_inscontractRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT3AssetDescriptionNull()
            Me(Me.tablecisa_inscontract.GT3AssetDescriptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT3AssetLocationNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT3AssetLocationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT3AssetLocationNull()
            Me(Me.tablecisa_inscontract.GT3AssetLocationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT3AssetAppraisedValueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT3AssetAppraisedValueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT3AssetAppraisedValueNull()
            Me(Me.tablecisa_inscontract.GT3AssetAppraisedValueColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT3AssetRegistryExtLinkNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT3AssetRegistryExtLinkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT3AssetRegistryExtLinkNull()
            Me(Me.tablecisa_inscontract.GT3AssetRegistryExtLinkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT3idgteecustomertypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT3idgteecustomertypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT3idgteecustomertypeNull()
            Me(Me.tablecisa_inscontract.GT3idgteecustomertypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4ProvGuaranteeNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4ProvGuaranteeNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4ProvGuaranteeNoNull()
            Me(Me.tablecisa_inscontract.GT4ProvGuaranteeNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4ProvSubjectNoGuarantorNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4ProvSubjectNoGuarantorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4ProvSubjectNoGuarantorNull()
            Me(Me.tablecisa_inscontract.GT4ProvSubjectNoGuarantorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4GuarantorNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4GuarantorNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4GuarantorNameNull()
            Me(Me.tablecisa_inscontract.GT4GuarantorNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4GuaranteedAmountNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4GuaranteedAmountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4GuaranteedAmountNull()
            Me(Me.tablecisa_inscontract.GT4GuaranteedAmountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4idcurrencyGuaranteeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4idcurrencyGuaranteeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4idcurrencyGuaranteeNull()
            Me(Me.tablecisa_inscontract.GT4idcurrencyGuaranteeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4ValidityStartDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4ValidityStartDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4ValidityStartDateNull()
            Me(Me.tablecisa_inscontract.GT4ValidityStartDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4ValidityEndDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4ValidityEndDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4ValidityEndDateNull()
            Me(Me.tablecisa_inscontract.GT4ValidityEndDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4idguaranteestypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4idguaranteestypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4idguaranteestypeNull()
            Me(Me.tablecisa_inscontract.GT4idguaranteestypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4AssetCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4AssetCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4AssetCodeNull()
            Me(Me.tablecisa_inscontract.GT4AssetCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4AssetDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4AssetDescriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4AssetDescriptionNull()
            Me(Me.tablecisa_inscontract.GT4AssetDescriptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4AssetLocationNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4AssetLocationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4AssetLocationNull()
            Me(Me.tablecisa_inscontract.GT4AssetLocationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4AssetAppraisedValueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4AssetAppraisedValueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4AssetAppraisedValueNull()
            Me(Me.tablecisa_inscontract.GT4AssetAppraisedValueColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4AssetRegistryExtLinkNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4AssetRegistryExtLinkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4AssetRegistryExtLinkNull()
            Me(Me.tablecisa_inscontract.GT4AssetRegistryExtLinkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT4idgteecustomertypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT4idgteecustomertypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT4idgteecustomertypeNull()
            Me(Me.tablecisa_inscontract.GT4idgteecustomertypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5ProvGuaranteeNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5ProvGuaranteeNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5ProvGuaranteeNoNull()
            Me(Me.tablecisa_inscontract.GT5ProvGuaranteeNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5ProvSubjectNoGuarantorNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5ProvSubjectNoGuarantorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5ProvSubjectNoGuarantorNull()
            Me(Me.tablecisa_inscontract.GT5ProvSubjectNoGuarantorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5GuarantorNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5GuarantorNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5GuarantorNameNull()
            Me(Me.tablecisa_inscontract.GT5GuarantorNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5GuaranteedAmountNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5GuaranteedAmountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5GuaranteedAmountNull()
            Me(Me.tablecisa_inscontract.GT5GuaranteedAmountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5idcurrencyGuaranteeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5idcurrencyGuaranteeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5idcurrencyGuaranteeNull()
            Me(Me.tablecisa_inscontract.GT5idcurrencyGuaranteeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5ValidityStartDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5ValidityStartDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5ValidityStartDateNull()
            Me(Me.tablecisa_inscontract.GT5ValidityStartDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5ValidityEndDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5ValidityEndDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5ValidityEndDateNull()
            Me(Me.tablecisa_inscontract.GT5ValidityEndDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5idguaranteestypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5idguaranteestypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5idguaranteestypeNull()
            Me(Me.tablecisa_inscontract.GT5idguaranteestypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5AssetCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5AssetCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5AssetCodeNull()
            Me(Me.tablecisa_inscontract.GT5AssetCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5AssetDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5AssetDescriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5AssetDescriptionNull()
            Me(Me.tablecisa_inscontract.GT5AssetDescriptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5AssetLocationNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5AssetLocationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5AssetLocationNull()
            Me(Me.tablecisa_inscontract.GT5AssetLocationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5AssetAppraisedValueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5AssetAppraisedValueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5AssetAppraisedValueNull()
            Me(Me.tablecisa_inscontract.GT5AssetAppraisedValueColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5AssetRegistryExtLinkNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5AssetRegistryExtLinkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5AssetRegistryExtLinkNull()
            Me(Me.tablecisa_inscontract.GT5AssetRegistryExtLinkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT5idgteecustomertypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT5idgteecustomertypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT5idgteecustomertypeNull()
            Me(Me.tablecisa_inscontract.GT5idgteecustomertypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6ProvGuaranteeNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6ProvGuaranteeNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6ProvGuaranteeNoNull()
            Me(Me.tablecisa_inscontract.GT6ProvGuaranteeNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6ProvSubjectNoGuarantorNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6ProvSubjectNoGuarantorColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6ProvSubjectNoGuarantorNull()
            Me(Me.tablecisa_inscontract.GT6ProvSubjectNoGuarantorColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6GuarantorNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6GuarantorNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6GuarantorNameNull()
            Me(Me.tablecisa_inscontract.GT6GuarantorNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6GuaranteedAmountNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6GuaranteedAmountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6GuaranteedAmountNull()
            Me(Me.tablecisa_inscontract.GT6GuaranteedAmountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6idcurrencyGuaranteeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6idcurrencyGuaranteeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6idcurrencyGuaranteeNull()
            Me(Me.tablecisa_inscontract.GT6idcurrencyGuaranteeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6ValidityStartDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6ValidityStartDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6ValidityStartDateNull()
            Me(Me.tablecisa_inscontract.GT6ValidityStartDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6ValidityEndDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6ValidityEndDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6ValidityEndDateNull()
            Me(Me.tablecisa_inscontract.GT6ValidityEndDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6idguaranteestypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6idguaranteestypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6idguaranteestypeNull()
            Me(Me.tablecisa_inscontract.GT6idguaranteestypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6AssetCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6AssetCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6AssetCodeNull()
            Me(Me.tablecisa_inscontract.GT6AssetCodeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6AssetDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6AssetDescriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6AssetDescriptionNull()
            Me(Me.tablecisa_inscontract.GT6AssetDescriptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6AssetLocationNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6AssetLocationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6AssetLocationNull()
            Me(Me.tablecisa_inscontract.GT6AssetLocationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6AssetAppraisedValueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6AssetAppraisedValueColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6AssetAppraisedValueNull()
            Me(Me.tablecisa_inscontract.GT6AssetAppraisedValueColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6AssetRegistryExtLinkNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6AssetRegistryExtLinkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6AssetRegistryExtLinkNull()
            Me(Me.tablecisa_inscontract.GT6AssetRegistryExtLinkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGT6idgteecustomertypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.GT6idgteecustomertypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGT6idgteecustomertypeNull()
            Me(Me.tablecisa_inscontract.GT6idgteecustomertypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS1ProvSubjectNoLinkNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS1ProvSubjectNoLinkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS1ProvSubjectNoLinkNull()
            Me(Me.tablecisa_inscontract.LS1ProvSubjectNoLinkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS1idciroleSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS1idciroleSubjectColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS1idciroleSubjectNull()
            Me(Me.tablecisa_inscontract.LS1idciroleSubjectColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS1NameLinkSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS1NameLinkSubjectColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS1NameLinkSubjectNull()
            Me(Me.tablecisa_inscontract.LS1NameLinkSubjectColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS2ProvSubjectNoLinkNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS2ProvSubjectNoLinkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS2ProvSubjectNoLinkNull()
            Me(Me.tablecisa_inscontract.LS2ProvSubjectNoLinkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS2idciroleSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS2idciroleSubjectColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS2idciroleSubjectNull()
            Me(Me.tablecisa_inscontract.LS2idciroleSubjectColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS2NameLinkSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS2NameLinkSubjectColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS2NameLinkSubjectNull()
            Me(Me.tablecisa_inscontract.LS2NameLinkSubjectColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS3ProvSubjectNoLinkNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS3ProvSubjectNoLinkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS3ProvSubjectNoLinkNull()
            Me(Me.tablecisa_inscontract.LS3ProvSubjectNoLinkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS3idciroleSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS3idciroleSubjectColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS3idciroleSubjectNull()
            Me(Me.tablecisa_inscontract.LS3idciroleSubjectColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS3NameLinkSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS3NameLinkSubjectColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS3NameLinkSubjectNull()
            Me(Me.tablecisa_inscontract.LS3NameLinkSubjectColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS4ProvSubjectNoLinkNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS4ProvSubjectNoLinkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS4ProvSubjectNoLinkNull()
            Me(Me.tablecisa_inscontract.LS4ProvSubjectNoLinkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS4idciroleSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS4idciroleSubjectColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS4idciroleSubjectNull()
            Me(Me.tablecisa_inscontract.LS4idciroleSubjectColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS4NameLinkSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS4NameLinkSubjectColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS4NameLinkSubjectNull()
            Me(Me.tablecisa_inscontract.LS4NameLinkSubjectColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS5ProvSubjectNoLinkNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS5ProvSubjectNoLinkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS5ProvSubjectNoLinkNull()
            Me(Me.tablecisa_inscontract.LS5ProvSubjectNoLinkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS5idciroleSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS5idciroleSubjectColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS5idciroleSubjectNull()
            Me(Me.tablecisa_inscontract.LS5idciroleSubjectColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLS5NameLinkSubjectNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.LS5NameLinkSubjectColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLS5NameLinkSubjectNull()
            Me(Me.tablecisa_inscontract.LS5NameLinkSubjectColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
