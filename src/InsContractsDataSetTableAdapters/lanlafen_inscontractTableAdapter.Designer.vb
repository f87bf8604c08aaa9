Option Strict Off
Option Explicit On

Namespace InsContractsDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_inscontractTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        
        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
        
        Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction
        
        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "lanlafen_inscontract"
            tableMapping.ColumnMappings.Add("idinscontract", "idinscontract")
            tableMapping.ColumnMappings.Add("RecordType", "RecordType")
            tableMapping.ColumnMappings.Add("ProviderCode", "ProviderCode")
            tableMapping.ColumnMappings.Add("BranchCode", "BranchCode")
            tableMapping.ColumnMappings.Add("ContractRefDate", "ContractRefDate")
            tableMapping.ColumnMappings.Add("ProvSubjectNo", "ProvSubjectNo")
            tableMapping.ColumnMappings.Add("idcirole", "idcirole")
            tableMapping.ColumnMappings.Add("ProvContractNo", "ProvContractNo")
            tableMapping.ColumnMappings.Add("idinstallmentcontracttype", "idinstallmentcontracttype")
            tableMapping.ColumnMappings.Add("idcontractphase", "idcontractphase")
            tableMapping.ColumnMappings.Add("idcicontractstatus", "idcicontractstatus")
            tableMapping.ColumnMappings.Add("idcurrency", "idcurrency")
            tableMapping.ColumnMappings.Add("idorigcurrency", "idorigcurrency")
            tableMapping.ColumnMappings.Add("ContractStartDate", "ContractStartDate")
            tableMapping.ColumnMappings.Add("ContractRequestDate", "ContractRequestDate")
            tableMapping.ColumnMappings.Add("ContractEndPlannedDate", "ContractEndPlannedDate")
            tableMapping.ColumnMappings.Add("ContractEndActualDate", "ContractEndActualDate")
            tableMapping.ColumnMappings.Add("LastPaymentDate", "LastPaymentDate")
            tableMapping.ColumnMappings.Add("idcireorgcredit", "idcireorgcredit")
            tableMapping.ColumnMappings.Add("idyesnoBoardResFlag", "idyesnoBoardResFlag")
            tableMapping.ColumnMappings.Add("FinancedAmount", "FinancedAmount")
            tableMapping.ColumnMappings.Add("InstallmentsNumber", "InstallmentsNumber")
            tableMapping.ColumnMappings.Add("idtxntype", "idtxntype")
            tableMapping.ColumnMappings.Add("idcreditpurpose", "idcreditpurpose")
            tableMapping.ColumnMappings.Add("idpaymentperiodicity", "idpaymentperiodicity")
            tableMapping.ColumnMappings.Add("idpaymentmethod", "idpaymentmethod")
            tableMapping.ColumnMappings.Add("MonthlyPaymentAmount", "MonthlyPaymentAmount")
            tableMapping.ColumnMappings.Add("FirstPaymentDate", "FirstPaymentDate")
            tableMapping.ColumnMappings.Add("LastPaymentAmount", "LastPaymentAmount")
            tableMapping.ColumnMappings.Add("NextPaymentDate", "NextPaymentDate")
            tableMapping.ColumnMappings.Add("NextPaymentAmount", "NextPaymentAmount")
            tableMapping.ColumnMappings.Add("OutstandingPaymentsNumber", "OutstandingPaymentsNumber")
            tableMapping.ColumnMappings.Add("OutstandingBalance", "OutstandingBalance")
            tableMapping.ColumnMappings.Add("OverduePaymentsNumber", "OverduePaymentsNumber")
            tableMapping.ColumnMappings.Add("OverduePaymentsAmount", "OverduePaymentsAmount")
            tableMapping.ColumnMappings.Add("idoverduedays", "idoverduedays")
            tableMapping.ColumnMappings.Add("idgoodtype", "idgoodtype")
            tableMapping.ColumnMappings.Add("GoodValue", "GoodValue")
            tableMapping.ColumnMappings.Add("idnewused", "idnewused")
            tableMapping.ColumnMappings.Add("GoodBrand", "GoodBrand")
            tableMapping.ColumnMappings.Add("ManufacturingDate", "ManufacturingDate")
            tableMapping.ColumnMappings.Add("RegistrationNumber", "RegistrationNumber")
            tableMapping.ColumnMappings.Add("GT1ProvGuaranteeNo", "GT1ProvGuaranteeNo")
            tableMapping.ColumnMappings.Add("GT1ProvSubjectNoGuarantor", "GT1ProvSubjectNoGuarantor")
            tableMapping.ColumnMappings.Add("GT1GuarantorName", "GT1GuarantorName")
            tableMapping.ColumnMappings.Add("GT1GuaranteedAmount", "GT1GuaranteedAmount")
            tableMapping.ColumnMappings.Add("GT1idcurrencyGuarantee", "GT1idcurrencyGuarantee")
            tableMapping.ColumnMappings.Add("GT1ValidityStartDate", "GT1ValidityStartDate")
            tableMapping.ColumnMappings.Add("GT1ValidityEndDate", "GT1ValidityEndDate")
            tableMapping.ColumnMappings.Add("GT1idguaranteestype", "GT1idguaranteestype")
            tableMapping.ColumnMappings.Add("GT1AssetCode", "GT1AssetCode")
            tableMapping.ColumnMappings.Add("GT1AssetDescription", "GT1AssetDescription")
            tableMapping.ColumnMappings.Add("GT1AssetLocation", "GT1AssetLocation")
            tableMapping.ColumnMappings.Add("GT1AssetAppraisedValue", "GT1AssetAppraisedValue")
            tableMapping.ColumnMappings.Add("GT1AssetRegistryExtLink", "GT1AssetRegistryExtLink")
            tableMapping.ColumnMappings.Add("GT1idgteecustomertype", "GT1idgteecustomertype")
            tableMapping.ColumnMappings.Add("GT2ProvGuaranteeNo", "GT2ProvGuaranteeNo")
            tableMapping.ColumnMappings.Add("GT2ProvSubjectNoGuarantor", "GT2ProvSubjectNoGuarantor")
            tableMapping.ColumnMappings.Add("GT2GuarantorName", "GT2GuarantorName")
            tableMapping.ColumnMappings.Add("GT2GuaranteedAmount", "GT2GuaranteedAmount")
            tableMapping.ColumnMappings.Add("GT2idcurrencyGuarantee", "GT2idcurrencyGuarantee")
            tableMapping.ColumnMappings.Add("GT2ValidityStartDate", "GT2ValidityStartDate")
            tableMapping.ColumnMappings.Add("GT2ValidityEndDate", "GT2ValidityEndDate")
            tableMapping.ColumnMappings.Add("GT2idguaranteestype", "GT2idguaranteestype")
            tableMapping.ColumnMappings.Add("GT2AssetCode", "GT2AssetCode")
            tableMapping.ColumnMappings.Add("GT2AssetDescription", "GT2AssetDescription")
            tableMapping.ColumnMappings.Add("GT2AssetLocation", "GT2AssetLocation")
            tableMapping.ColumnMappings.Add("GT2AssetAppraisedValue", "GT2AssetAppraisedValue")
            tableMapping.ColumnMappings.Add("GT2AssetRegistryExtLink", "GT2AssetRegistryExtLink")
            tableMapping.ColumnMappings.Add("GT2idgteecustomertype", "GT2idgteecustomertype")
            tableMapping.ColumnMappings.Add("GT3ProvGuaranteeNo", "GT3ProvGuaranteeNo")
            tableMapping.ColumnMappings.Add("GT3ProvSubjectNoGuarantor", "GT3ProvSubjectNoGuarantor")
            tableMapping.ColumnMappings.Add("GT3GuarantorName", "GT3GuarantorName")
            tableMapping.ColumnMappings.Add("GT3GuaranteedAmount", "GT3GuaranteedAmount")
            tableMapping.ColumnMappings.Add("GT3idcurrencyGuarantee", "GT3idcurrencyGuarantee")
            tableMapping.ColumnMappings.Add("GT3ValidityStartDate", "GT3ValidityStartDate")
            tableMapping.ColumnMappings.Add("GT3ValidityEndDate", "GT3ValidityEndDate")
            tableMapping.ColumnMappings.Add("GT3idguaranteestype", "GT3idguaranteestype")
            tableMapping.ColumnMappings.Add("GT3AssetCode", "GT3AssetCode")
            tableMapping.ColumnMappings.Add("GT3AssetDescription", "GT3AssetDescription")
            tableMapping.ColumnMappings.Add("GT3AssetLocation", "GT3AssetLocation")
            tableMapping.ColumnMappings.Add("GT3AssetAppraisedValue", "GT3AssetAppraisedValue")
            tableMapping.ColumnMappings.Add("GT3AssetRegistryExtLink", "GT3AssetRegistryExtLink")
            tableMapping.ColumnMappings.Add("GT3idgteecustomertype", "GT3idgteecustomertype")
            tableMapping.ColumnMappings.Add("GT4ProvGuaranteeNo", "GT4ProvGuaranteeNo")
            tableMapping.ColumnMappings.Add("GT4ProvSubjectNoGuarantor", "GT4ProvSubjectNoGuarantor")
            tableMapping.ColumnMappings.Add("GT4GuarantorName", "GT4GuarantorName")
            tableMapping.ColumnMappings.Add("GT4GuaranteedAmount", "GT4GuaranteedAmount")
            tableMapping.ColumnMappings.Add("GT4idcurrencyGuarantee", "GT4idcurrencyGuarantee")
            tableMapping.ColumnMappings.Add("GT4ValidityStartDate", "GT4ValidityStartDate")
            tableMapping.ColumnMappings.Add("GT4ValidityEndDate", "GT4ValidityEndDate")
            tableMapping.ColumnMappings.Add("GT4idguaranteestype", "GT4idguaranteestype")
            tableMapping.ColumnMappings.Add("GT4AssetCode", "GT4AssetCode")
            tableMapping.ColumnMappings.Add("GT4AssetDescription", "GT4AssetDescription")
            tableMapping.ColumnMappings.Add("GT4AssetLocation", "GT4AssetLocation")
            tableMapping.ColumnMappings.Add("GT4AssetAppraisedValue", "GT4AssetAppraisedValue")
            tableMapping.ColumnMappings.Add("GT4AssetRegistryExtLink", "GT4AssetRegistryExtLink")
            tableMapping.ColumnMappings.Add("GT4idgteecustomertype", "GT4idgteecustomertype")
            tableMapping.ColumnMappings.Add("GT5ProvGuaranteeNo", "GT5ProvGuaranteeNo")
            tableMapping.ColumnMappings.Add("GT5ProvSubjectNoGuarantor", "GT5ProvSubjectNoGuarantor")
            tableMapping.ColumnMappings.Add("GT5GuarantorName", "GT5GuarantorName")
            tableMapping.ColumnMappings.Add("GT5GuaranteedAmount", "GT5GuaranteedAmount")
            tableMapping.ColumnMappings.Add("GT5idcurrencyGuarantee", "GT5idcurrencyGuarantee")
            tableMapping.ColumnMappings.Add("GT5ValidityStartDate", "GT5ValidityStartDate")
            tableMapping.ColumnMappings.Add("GT5ValidityEndDate", "GT5ValidityEndDate")
            tableMapping.ColumnMappings.Add("GT5idguaranteestype", "GT5idguaranteestype")
            tableMapping.ColumnMappings.Add("GT5AssetCode", "GT5AssetCode")
            tableMapping.ColumnMappings.Add("GT5AssetDescription", "GT5AssetDescription")
            tableMapping.ColumnMappings.Add("GT5AssetLocation", "GT5AssetLocation")
            tableMapping.ColumnMappings.Add("GT5AssetAppraisedValue", "GT5AssetAppraisedValue")
            tableMapping.ColumnMappings.Add("GT5AssetRegistryExtLink", "GT5AssetRegistryExtLink")
            tableMapping.ColumnMappings.Add("GT5idgteecustomertype", "GT5idgteecustomertype")
            tableMapping.ColumnMappings.Add("GT6ProvGuaranteeNo", "GT6ProvGuaranteeNo")
            tableMapping.ColumnMappings.Add("GT6ProvSubjectNoGuarantor", "GT6ProvSubjectNoGuarantor")
            tableMapping.ColumnMappings.Add("GT6GuarantorName", "GT6GuarantorName")
            tableMapping.ColumnMappings.Add("GT6GuaranteedAmount", "GT6GuaranteedAmount")
            tableMapping.ColumnMappings.Add("GT6idcurrencyGuarantee", "GT6idcurrencyGuarantee")
            tableMapping.ColumnMappings.Add("GT6ValidityStartDate", "GT6ValidityStartDate")
            tableMapping.ColumnMappings.Add("GT6ValidityEndDate", "GT6ValidityEndDate")
            tableMapping.ColumnMappings.Add("GT6idguaranteestype", "GT6idguaranteestype")
            tableMapping.ColumnMappings.Add("GT6AssetCode", "GT6AssetCode")
            tableMapping.ColumnMappings.Add("GT6AssetDescription", "GT6AssetDescription")
            tableMapping.ColumnMappings.Add("GT6AssetLocation", "GT6AssetLocation")
            tableMapping.ColumnMappings.Add("GT6AssetAppraisedValue", "GT6AssetAppraisedValue")
            tableMapping.ColumnMappings.Add("GT6AssetRegistryExtLink", "GT6AssetRegistryExtLink")
            tableMapping.ColumnMappings.Add("GT6idgteecustomertype", "GT6idgteecustomertype")
            tableMapping.ColumnMappings.Add("LS1ProvSubjectNoLink", "LS1ProvSubjectNoLink")
            tableMapping.ColumnMappings.Add("LS1idciroleSubject", "LS1idciroleSubject")
            tableMapping.ColumnMappings.Add("LS1NameLinkSubject", "LS1NameLinkSubject")
            tableMapping.ColumnMappings.Add("LS2ProvSubjectNoLink", "LS2ProvSubjectNoLink")
            tableMapping.ColumnMappings.Add("LS2idciroleSubject", "LS2idciroleSubject")
            tableMapping.ColumnMappings.Add("LS2NameLinkSubject", "LS2NameLinkSubject")
            tableMapping.ColumnMappings.Add("LS3ProvSubjectNoLink", "LS3ProvSubjectNoLink")
            tableMapping.ColumnMappings.Add("LS3idciroleSubject", "LS3idciroleSubject")
            tableMapping.ColumnMappings.Add("LS3NameLinkSubject", "LS3NameLinkSubject")
            tableMapping.ColumnMappings.Add("LS4ProvSubjectNoLink", "LS4ProvSubjectNoLink")
            tableMapping.ColumnMappings.Add("LS4idciroleSubject", "LS4idciroleSubject")
            tableMapping.ColumnMappings.Add("LS4NameLinkSubject", "LS4NameLinkSubject")
            tableMapping.ColumnMappings.Add("LS5ProvSubjectNoLink", "LS5ProvSubjectNoLink")
            tableMapping.ColumnMappings.Add("LS5idciroleSubject", "LS5idciroleSubject")
            tableMapping.ColumnMappings.Add("LS5NameLinkSubject", "LS5NameLinkSubject")
            tableMapping.ColumnMappings.Add("LS6ProvSubjectNoLink", "LS6ProvSubjectNoLink")
            tableMapping.ColumnMappings.Add("LS6idciroleSubject", "LS6idciroleSubject")
            tableMapping.ColumnMappings.Add("LS6NameLinkSubject", "LS6NameLinkSubject")
            tableMapping.ColumnMappings.Add("idloan", "idloan")
            tableMapping.ColumnMappings.Add("idclient", "idclient")
            tableMapping.ColumnMappings.Add("client_code", "client_code")
            tableMapping.ColumnMappings.Add("client_name", "client_name")
            tableMapping.ColumnMappings.Add("idgl4", "idgl4")
            tableMapping.ColumnMappings.Add("loan_gl4_code", "loan_gl4_code")
            tableMapping.ColumnMappings.Add("loan_short_name", "loan_short_name")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `lanlafen_inscontract` WHERE (`idinscontract` = @Original_idinscontr"& _ 
                "act)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.MySql.Data.MySqlClient.MySqlParameter
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_idinscontract"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "idinscontract"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `lanlafen_inscontract` (`RecordType`, `ProviderCode`, `BranchCode`, "& _ 
                "`ContractRefDate`, `ProvSubjectNo`, `idcirole`, `ProvContractNo`, `idinstallment"& _ 
                "contracttype`, `idcontractphase`, `idcicontractstatus`, `idcurrency`, `idorigcur"& _ 
                "rency`, `ContractStartDate`, `ContractRequestDate`, `ContractEndPlannedDate`, `C"& _ 
                "ontractEndActualDate`, `LastPaymentDate`, `idcireorgcredit`, `idyesnoBoardResFla"& _ 
                "g`, `FinancedAmount`, `InstallmentsNumber`, `idtxntype`, `idcreditpurpose`, `idp"& _ 
                "aymentperiodicity`, `idpaymentmethod`, `MonthlyPaymentAmount`, `FirstPaymentDate"& _ 
                "`, `LastPaymentAmount`, `NextPaymentDate`, `NextPaymentAmount`, `OutstandingPaym"& _ 
                "entsNumber`, `OutstandingBalance`, `OverduePaymentsNumber`, `OverduePaymentsAmou"& _ 
                "nt`, `idoverduedays`, `idgoodtype`, `GoodValue`, `idnewused`, `GoodBrand`, `Manu"& _ 
                "facturingDate`, `RegistrationNumber`, `GT1ProvGuaranteeNo`, `GT1ProvSubjectNoGua"& _ 
                "rantor`, `GT1GuarantorName`, `GT1GuaranteedAmount`, `GT1idcurrencyGuarantee`, `G"& _ 
                "T1ValidityStartDate`, `GT1ValidityEndDate`, `GT1idguaranteestype`, `GT1AssetCode"& _ 
                "`, `GT1AssetDescription`, `GT1AssetLocation`, `GT1AssetAppraisedValue`, `GT1Asse"& _ 
                "tRegistryExtLink`, `GT1idgteecustomertype`, `GT2ProvGuaranteeNo`, `GT2ProvSubjec"& _ 
                "tNoGuarantor`, `GT2GuarantorName`, `GT2GuaranteedAmount`, `GT2idcurrencyGuarante"& _ 
                "e`, `GT2ValidityStartDate`, `GT2ValidityEndDate`, `GT2idguaranteestype`, `GT2Ass"& _ 
                "etCode`, `GT2AssetDescription`, `GT2AssetLocation`, `GT2AssetAppraisedValue`, `G"& _ 
                "T2AssetRegistryExtLink`, `GT2idgteecustomertype`, `GT3ProvGuaranteeNo`, `GT3Prov"& _ 
                "SubjectNoGuarantor`, `GT3GuarantorName`, `GT3GuaranteedAmount`, `GT3idcurrencyGu"& _ 
                "arantee`, `GT3ValidityStartDate`, `GT3ValidityEndDate`, `GT3idguaranteestype`, `"& _ 
                "GT3AssetCode`, `GT3AssetDescription`, `GT3AssetLocation`, `GT3AssetAppraisedValu"& _ 
                "e`, `GT3AssetRegistryExtLink`, `GT3idgteecustomertype`, `GT4ProvGuaranteeNo`, `G"& _ 
                "T4ProvSubjectNoGuarantor`, `GT4GuarantorName`, `GT4GuaranteedAmount`, `GT4idcurr"& _ 
                "encyGuarantee`, `GT4ValidityStartDate`, `GT4ValidityEndDate`, `GT4idguaranteesty"& _ 
                "pe`, `GT4AssetCode`, `GT4AssetDescription`, `GT4AssetLocation`, `GT4AssetApprais"& _ 
                "edValue`, `GT4AssetRegistryExtLink`, `GT4idgteecustomertype`, `GT5ProvGuaranteeN"& _ 
                "o`, `GT5ProvSubjectNoGuarantor`, `GT5GuarantorName`, `GT5GuaranteedAmount`, `GT5"& _ 
                "idcurrencyGuarantee`, `GT5ValidityStartDate`, `GT5ValidityEndDate`, `GT5idguaran"& _ 
                "teestype`, `GT5AssetCode`, `GT5AssetDescription`, `GT5AssetLocation`, `GT5AssetA"& _ 
                "ppraisedValue`, `GT5AssetRegistryExtLink`, `GT5idgteecustomertype`, `GT6ProvGuar"& _ 
                "anteeNo`, `GT6ProvSubjectNoGuarantor`, `GT6GuarantorName`, `GT6GuaranteedAmount`"& _ 
                ", `GT6idcurrencyGuarantee`, `GT6ValidityStartDate`, `GT6ValidityEndDate`, `GT6id"& _ 
                "guaranteestype`, `GT6AssetCode`, `GT6AssetDescription`, `GT6AssetLocation`, `GT6"& _ 
                "AssetAppraisedValue`, `GT6AssetRegistryExtLink`, `GT6idgteecustomertype`, `LS1Pr"& _ 
                "ovSubjectNoLink`, `LS1idciroleSubject`, `LS1NameLinkSubject`, `LS2ProvSubjectNoL"& _ 
                "ink`, `LS2idciroleSubject`, `LS2NameLinkSubject`, `LS3ProvSubjectNoLink`, `LS3id"& _ 
                "ciroleSubject`, `LS3NameLinkSubject`, `LS4ProvSubjectNoLink`, `LS4idciroleSubjec"& _ 
                "t`, `LS4NameLinkSubject`, `LS5ProvSubjectNoLink`, `LS5idciroleSubject`, `LS5Name"& _ 
                "LinkSubject`, `LS6ProvSubjectNoLink`, `LS6idciroleSubject`, `LS6NameLinkSubject`"& _ 
                ", `idloan`, `idclient`, `client_code`, `client_name`, `idgl4`, `loan_gl4_code`, "& _ 
                "`loan_short_name`) VALUES (@RecordType, @ProviderCode, @BranchCode, @ContractRef"& _ 
                "Date, @ProvSubjectNo, @idcirole, @ProvContractNo, @idinstallmentcontracttype, @i"& _ 
                "dcontractphase, @idcicontractstatus, @idcurrency, @idorigcurrency, @ContractStar"& _ 
                "tDate, @ContractRequestDate, @ContractEndPlannedDate, @ContractEndActualDate, @L"& _ 
                "astPaymentDate, @idcireorgcredit, @idyesnoBoardResFlag, @FinancedAmount, @Instal"& _ 
                "lmentsNumber, @idtxntype, @idcreditpurpose, @idpaymentperiodicity, @idpaymentmet"& _ 
                "hod, @MonthlyPaymentAmount, @FirstPaymentDate, @LastPaymentAmount, @NextPaymentD"& _ 
                "ate, @NextPaymentAmount, @OutstandingPaymentsNumber, @OutstandingBalance, @Overd"& _ 
                "uePaymentsNumber, @OverduePaymentsAmount, @idoverduedays, @idgoodtype, @GoodValu"& _ 
                "e, @idnewused, @GoodBrand, @ManufacturingDate, @RegistrationNumber, @GT1ProvGuar"& _ 
                "anteeNo, @GT1ProvSubjectNoGuarantor, @GT1GuarantorName, @GT1GuaranteedAmount, @G"& _ 
                "T1idcurrencyGuarantee, @GT1ValidityStartDate, @GT1ValidityEndDate, @GT1idguarant"& _ 
                "eestype, @GT1AssetCode, @GT1AssetDescription, @GT1AssetLocation, @GT1AssetApprai"& _ 
                "sedValue, @GT1AssetRegistryExtLink, @GT1idgteecustomertype, @GT2ProvGuaranteeNo,"& _ 
                " @GT2ProvSubjectNoGuarantor, @GT2GuarantorName, @GT2GuaranteedAmount, @GT2idcurr"& _ 
                "encyGuarantee, @GT2ValidityStartDate, @GT2ValidityEndDate, @GT2idguaranteestype,"& _ 
                " @GT2AssetCode, @GT2AssetDescription, @GT2AssetLocation, @GT2AssetAppraisedValue"& _ 
                ", @GT2AssetRegistryExtLink, @GT2idgteecustomertype, @GT3ProvGuaranteeNo, @GT3Pro"& _ 
                "vSubjectNoGuarantor, @GT3GuarantorName, @GT3GuaranteedAmount, @GT3idcurrencyGuar"& _ 
                "antee, @GT3ValidityStartDate, @GT3ValidityEndDate, @GT3idguaranteestype, @GT3Ass"& _ 
                "etCode, @GT3AssetDescription, @GT3AssetLocation, @GT3AssetAppraisedValue, @GT3As"& _ 
                "setRegistryExtLink, @GT3idgteecustomertype, @GT4ProvGuaranteeNo, @GT4ProvSubject"& _ 
                "NoGuarantor, @GT4GuarantorName, @GT4GuaranteedAmount, @GT4idcurrencyGuarantee, @"& _ 
                "GT4ValidityStartDate, @GT4ValidityEndDate, @GT4idguaranteestype, @GT4AssetCode, "& _ 
                "@GT4AssetDescription, @GT4AssetLocation, @GT4AssetAppraisedValue, @GT4AssetRegis"& _ 
                "tryExtLink, @GT4idgteecustomertype, @GT5ProvGuaranteeNo, @GT5ProvSubjectNoGuaran"& _ 
                "tor, @GT5GuarantorName, @GT5GuaranteedAmount, @GT5idcurrencyGuarantee, @GT5Valid"& _ 
                "ityStartDate, @GT5ValidityEndDate, @GT5idguaranteestype, @GT5AssetCode, @GT5Asse"& _ 
                "tDescription, @GT5AssetLocation, @GT5AssetAppraisedValue, @GT5AssetRegistryExtLi"& _ 
                "nk, @GT5idgteecustomertype, @GT6ProvGuaranteeNo, @GT6ProvSubjectNoGuarantor, @GT"& _ 
                "6GuarantorName, @GT6GuaranteedAmount, @GT6idcurrencyGuarantee, @GT6ValidityStart"& _ 
                "Date, @GT6ValidityEndDate, @GT6idguaranteestype, @GT6AssetCode, @GT6AssetDescrip"& _ 
                "tion, @GT6AssetLocation, @GT6AssetAppraisedValue, @GT6AssetRegistryExtLink, @GT6"& _ 
                "idgteecustomertype, @LS1ProvSubjectNoLink, @LS1idciroleSubject, @LS1NameLinkSubj"& _ 
                "ect, @LS2ProvSubjectNoLink, @LS2idciroleSubject, @LS2NameLinkSubject, @LS3ProvSu"& _ 
                "bjectNoLink, @LS3idciroleSubject, @LS3NameLinkSubject, @LS4ProvSubjectNoLink, @L"& _ 
                "S4idciroleSubject, @LS4NameLinkSubject, @LS5ProvSubjectNoLink, @LS5idciroleSubje"& _ 
                "ct, @LS5NameLinkSubject, @LS6ProvSubjectNoLink, @LS6idciroleSubject, @LS6NameLin"& _ 
                "kSubject, @idloan, @idclient, @client_code, @client_name, @idgl4, @loan_gl4_code"& _ 
                ", @loan_short_name)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@RecordType"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "RecordType"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ProviderCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ProviderCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@BranchCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "BranchCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ContractRefDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "ContractRefDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ProvSubjectNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ProvSubjectNo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idcirole"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idcirole"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ProvContractNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ProvContractNo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idinstallmentcontracttype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idinstallmentcontracttype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idcontractphase"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idcontractphase"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idcicontractstatus"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idcicontractstatus"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idcurrency"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idcurrency"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idorigcurrency"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idorigcurrency"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ContractStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "ContractStartDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ContractRequestDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "ContractRequestDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ContractEndPlannedDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "ContractEndPlannedDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ContractEndActualDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "ContractEndActualDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LastPaymentDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "LastPaymentDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idcireorgcredit"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idcireorgcredit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idyesnoBoardResFlag"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idyesnoBoardResFlag"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@FinancedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FinancedAmount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@InstallmentsNumber"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "InstallmentsNumber"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idtxntype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idtxntype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idcreditpurpose"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idcreditpurpose"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idpaymentperiodicity"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idpaymentperiodicity"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idpaymentmethod"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idpaymentmethod"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@MonthlyPaymentAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "MonthlyPaymentAmount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@FirstPaymentDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "FirstPaymentDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LastPaymentAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LastPaymentAmount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NextPaymentDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "NextPaymentDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NextPaymentAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "NextPaymentAmount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OutstandingPaymentsNumber"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "OutstandingPaymentsNumber"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OutstandingBalance"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OutstandingBalance"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OverduePaymentsNumber"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "OverduePaymentsNumber"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OverduePaymentsAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OverduePaymentsAmount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idoverduedays"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idoverduedays"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idgoodtype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idgoodtype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GoodValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GoodValue"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idnewused"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idnewused"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GoodBrand"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GoodBrand"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ManufacturingDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "ManufacturingDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@RegistrationNumber"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "RegistrationNumber"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1ProvGuaranteeNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1ProvGuaranteeNo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1ProvSubjectNoGuarantor"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1ProvSubjectNoGuarantor"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1GuarantorName"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1GuarantorName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1GuaranteedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1GuaranteedAmount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1idcurrencyGuarantee"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT1idcurrencyGuarantee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1ValidityStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT1ValidityStartDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1ValidityEndDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT1ValidityEndDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1idguaranteestype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT1idguaranteestype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1AssetCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1AssetCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1AssetDescription"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1AssetDescription"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1AssetLocation"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1AssetLocation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1AssetAppraisedValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1AssetAppraisedValue"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1AssetRegistryExtLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1AssetRegistryExtLink"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1idgteecustomertype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT1idgteecustomertype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2ProvGuaranteeNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2ProvGuaranteeNo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2ProvSubjectNoGuarantor"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2ProvSubjectNoGuarantor"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2GuarantorName"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2GuarantorName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2GuaranteedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2GuaranteedAmount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2idcurrencyGuarantee"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT2idcurrencyGuarantee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2ValidityStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT2ValidityStartDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2ValidityEndDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT2ValidityEndDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2idguaranteestype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT2idguaranteestype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2AssetCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2AssetCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2AssetDescription"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2AssetDescription"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2AssetLocation"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2AssetLocation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2AssetAppraisedValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2AssetAppraisedValue"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2AssetRegistryExtLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2AssetRegistryExtLink"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2idgteecustomertype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT2idgteecustomertype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3ProvGuaranteeNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3ProvGuaranteeNo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3ProvSubjectNoGuarantor"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3ProvSubjectNoGuarantor"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3GuarantorName"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3GuarantorName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3GuaranteedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3GuaranteedAmount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3idcurrencyGuarantee"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT3idcurrencyGuarantee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3ValidityStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT3ValidityStartDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3ValidityEndDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT3ValidityEndDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3idguaranteestype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT3idguaranteestype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3AssetCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3AssetCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3AssetDescription"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3AssetDescription"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3AssetLocation"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3AssetLocation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3AssetAppraisedValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3AssetAppraisedValue"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3AssetRegistryExtLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3AssetRegistryExtLink"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3idgteecustomertype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT3idgteecustomertype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4ProvGuaranteeNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4ProvGuaranteeNo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4ProvSubjectNoGuarantor"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4ProvSubjectNoGuarantor"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4GuarantorName"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4GuarantorName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4GuaranteedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4GuaranteedAmount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4idcurrencyGuarantee"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT4idcurrencyGuarantee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4ValidityStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT4ValidityStartDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4ValidityEndDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT4ValidityEndDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4idguaranteestype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT4idguaranteestype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4AssetCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4AssetCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4AssetDescription"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4AssetDescription"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4AssetLocation"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4AssetLocation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4AssetAppraisedValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4AssetAppraisedValue"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4AssetRegistryExtLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4AssetRegistryExtLink"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4idgteecustomertype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT4idgteecustomertype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5ProvGuaranteeNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5ProvGuaranteeNo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5ProvSubjectNoGuarantor"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5ProvSubjectNoGuarantor"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5GuarantorName"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5GuarantorName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5GuaranteedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5GuaranteedAmount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5idcurrencyGuarantee"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT5idcurrencyGuarantee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5ValidityStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT5ValidityStartDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5ValidityEndDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT5ValidityEndDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5idguaranteestype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT5idguaranteestype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5AssetCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5AssetCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5AssetDescription"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5AssetDescription"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5AssetLocation"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5AssetLocation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5AssetAppraisedValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5AssetAppraisedValue"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5AssetRegistryExtLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5AssetRegistryExtLink"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5idgteecustomertype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT5idgteecustomertype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6ProvGuaranteeNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6ProvGuaranteeNo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6ProvSubjectNoGuarantor"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6ProvSubjectNoGuarantor"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6GuarantorName"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6GuarantorName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6GuaranteedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6GuaranteedAmount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6idcurrencyGuarantee"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT6idcurrencyGuarantee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6ValidityStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT6ValidityStartDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6ValidityEndDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT6ValidityEndDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6idguaranteestype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT6idguaranteestype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6AssetCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6AssetCode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6AssetDescription"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6AssetDescription"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6AssetLocation"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6AssetLocation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6AssetAppraisedValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6AssetAppraisedValue"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6AssetRegistryExtLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6AssetRegistryExtLink"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6idgteecustomertype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT6idgteecustomertype"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS1ProvSubjectNoLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS1ProvSubjectNoLink"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS1idciroleSubject"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "LS1idciroleSubject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS1NameLinkSubject"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS1NameLinkSubject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS2ProvSubjectNoLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS2ProvSubjectNoLink"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS2idciroleSubject"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "LS2idciroleSubject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS2NameLinkSubject"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS2NameLinkSubject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS3ProvSubjectNoLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS3ProvSubjectNoLink"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS3idciroleSubject"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "LS3idciroleSubject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS3NameLinkSubject"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS3NameLinkSubject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS4ProvSubjectNoLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS4ProvSubjectNoLink"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS4idciroleSubject"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "LS4idciroleSubject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS4NameLinkSubject"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS4NameLinkSubject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS5ProvSubjectNoLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS5ProvSubjectNoLink"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS5idciroleSubject"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "LS5idciroleSubject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS5NameLinkSubject"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS5NameLinkSubject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS6ProvSubjectNoLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS6ProvSubjectNoLink"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS6idciroleSubject"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "LS6idciroleSubject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS6NameLinkSubject"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS6NameLinkSubject"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idloan"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idloan"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idclient"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idclient"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@client_code"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "client_code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@client_name"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "client_name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idgl4"
            param.DbType = Global.System.Data.DbType.UInt16
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt16
            param.IsNullable = true
            param.SourceColumn = "idgl4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@loan_gl4_code"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "loan_gl4_code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@loan_short_name"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "loan_short_name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `lanlafen_inscontract` SET `RecordType` = @RecordType, `ProviderCode` = @"& _ 
                "ProviderCode, `BranchCode` = @BranchCode, `ContractRefDate` = @ContractRefDate, "& _ 
                "`ProvSubjectNo` = @ProvSubjectNo, `idcirole` = @idcirole, `ProvContractNo` = @Pr"& _ 
                "ovContractNo, `idinstallmentcontracttype` = @idinstallmentcontracttype, `idcontr"& _ 
                "actphase` = @idcontractphase, `idcicontractstatus` = @idcicontractstatus, `idcur"& _ 
                "rency` = @idcurrency, `idorigcurrency` = @idorigcurrency, `ContractStartDate` = "& _ 
                "@ContractStartDate, `ContractRequestDate` = @ContractRequestDate, `ContractEndPl"& _ 
                "annedDate` = @ContractEndPlannedDate, `ContractEndActualDate` = @ContractEndActu"& _ 
                "alDate, `LastPaymentDate` = @LastPaymentDate, `idcireorgcredit` = @idcireorgcred"& _ 
                "it, `idyesnoBoardResFlag` = @idyesnoBoardResFlag, `FinancedAmount` = @FinancedAm"& _ 
                "ount, `InstallmentsNumber` = @InstallmentsNumber, `idtxntype` = @idtxntype, `idc"& _ 
                "reditpurpose` = @idcreditpurpose, `idpaymentperiodicity` = @idpaymentperiodicity"& _ 
                ", `idpaymentmethod` = @idpaymentmethod, `MonthlyPaymentAmount` = @MonthlyPayment"& _ 
                "Amount, `FirstPaymentDate` = @FirstPaymentDate, `LastPaymentAmount` = @LastPayme"& _ 
                "ntAmount, `NextPaymentDate` = @NextPaymentDate, `NextPaymentAmount` = @NextPayme"& _ 
                "ntAmount, `OutstandingPaymentsNumber` = @OutstandingPaymentsNumber, `Outstanding"& _ 
                "Balance` = @OutstandingBalance, `OverduePaymentsNumber` = @OverduePaymentsNumber"& _ 
                ", `OverduePaymentsAmount` = @OverduePaymentsAmount, `idoverduedays` = @idoverdue"& _ 
                "days, `idgoodtype` = @idgoodtype, `GoodValue` = @GoodValue, `idnewused` = @idnew"& _ 
                "used, `GoodBrand` = @GoodBrand, `ManufacturingDate` = @ManufacturingDate, `Regis"& _ 
                "trationNumber` = @RegistrationNumber, `GT1ProvGuaranteeNo` = @GT1ProvGuaranteeNo"& _ 
                ", `GT1ProvSubjectNoGuarantor` = @GT1ProvSubjectNoGuarantor, `GT1GuarantorName` ="& _ 
                " @GT1GuarantorName, `GT1GuaranteedAmount` = @GT1GuaranteedAmount, `GT1idcurrency"& _ 
                "Guarantee` = @GT1idcurrencyGuarantee, `GT1ValidityStartDate` = @GT1ValidityStart"& _ 
                "Date, `GT1ValidityEndDate` = @GT1ValidityEndDate, `GT1idguaranteestype` = @GT1id"& _ 
                "guaranteestype, `GT1AssetCode` = @GT1AssetCode, `GT1AssetDescription` = @GT1Asse"& _ 
                "tDescription, `GT1AssetLocation` = @GT1AssetLocation, `GT1AssetAppraisedValue` ="& _ 
                " @GT1AssetAppraisedValue, `GT1AssetRegistryExtLink` = @GT1AssetRegistryExtLink, "& _ 
                "`GT1idgteecustomertype` = @GT1idgteecustomertype, `GT2ProvGuaranteeNo` = @GT2Pro"& _ 
                "vGuaranteeNo, `GT2ProvSubjectNoGuarantor` = @GT2ProvSubjectNoGuarantor, `GT2Guar"& _ 
                "antorName` = @GT2GuarantorName, `GT2GuaranteedAmount` = @GT2GuaranteedAmount, `G"& _ 
                "T2idcurrencyGuarantee` = @GT2idcurrencyGuarantee, `GT2ValidityStartDate` = @GT2V"& _ 
                "alidityStartDate, `GT2ValidityEndDate` = @GT2ValidityEndDate, `GT2idguaranteesty"& _ 
                "pe` = @GT2idguaranteestype, `GT2AssetCode` = @GT2AssetCode, `GT2AssetDescription"& _ 
                "` = @GT2AssetDescription, `GT2AssetLocation` = @GT2AssetLocation, `GT2AssetAppra"& _ 
                "isedValue` = @GT2AssetAppraisedValue, `GT2AssetRegistryExtLink` = @GT2AssetRegis"& _ 
                "tryExtLink, `GT2idgteecustomertype` = @GT2idgteecustomertype, `GT3ProvGuaranteeN"& _ 
                "o` = @GT3ProvGuaranteeNo, `GT3ProvSubjectNoGuarantor` = @GT3ProvSubjectNoGuarant"& _ 
                "or, `GT3GuarantorName` = @GT3GuarantorName, `GT3GuaranteedAmount` = @GT3Guarante"& _ 
                "edAmount, `GT3idcurrencyGuarantee` = @GT3idcurrencyGuarantee, `GT3ValidityStartD"& _ 
                "ate` = @GT3ValidityStartDate, `GT3ValidityEndDate` = @GT3ValidityEndDate, `GT3id"& _ 
                "guaranteestype` = @GT3idguaranteestype, `GT3AssetCode` = @GT3AssetCode, `GT3Asse"& _ 
                "tDescription` = @GT3AssetDescription, `GT3AssetLocation` = @GT3AssetLocation, `G"& _ 
                "T3AssetAppraisedValue` = @GT3AssetAppraisedValue, `GT3AssetRegistryExtLink` = @G"& _ 
                "T3AssetRegistryExtLink, `GT3idgteecustomertype` = @GT3idgteecustomertype, `GT4Pr"& _ 
                "ovGuaranteeNo` = @GT4ProvGuaranteeNo, `GT4ProvSubjectNoGuarantor` = @GT4ProvSubj"& _ 
                "ectNoGuarantor, `GT4GuarantorName` = @GT4GuarantorName, `GT4GuaranteedAmount` = "& _ 
                "@GT4GuaranteedAmount, `GT4idcurrencyGuarantee` = @GT4idcurrencyGuarantee, `GT4Va"& _ 
                "lidityStartDate` = @GT4ValidityStartDate, `GT4ValidityEndDate` = @GT4ValidityEnd"& _ 
                "Date, `GT4idguaranteestype` = @GT4idguaranteestype, `GT4AssetCode` = @GT4AssetCo"& _ 
                "de, `GT4AssetDescription` = @GT4AssetDescription, `GT4AssetLocation` = @GT4Asset"& _ 
                "Location, `GT4AssetAppraisedValue` = @GT4AssetAppraisedValue, `GT4AssetRegistryE"& _ 
                "xtLink` = @GT4AssetRegistryExtLink, `GT4idgteecustomertype` = @GT4idgteecustomer"& _ 
                "type, `GT5ProvGuaranteeNo` = @GT5ProvGuaranteeNo, `GT5ProvSubjectNoGuarantor` = "& _ 
                "@GT5ProvSubjectNoGuarantor, `GT5GuarantorName` = @GT5GuarantorName, `GT5Guarante"& _ 
                "edAmount` = @GT5GuaranteedAmount, `GT5idcurrencyGuarantee` = @GT5idcurrencyGuara"& _ 
                "ntee, `GT5ValidityStartDate` = @GT5ValidityStartDate, `GT5ValidityEndDate` = @GT"& _ 
                "5ValidityEndDate, `GT5idguaranteestype` = @GT5idguaranteestype, `GT5AssetCode` ="& _ 
                " @GT5AssetCode, `GT5AssetDescription` = @GT5AssetDescription, `GT5AssetLocation`"& _ 
                " = @GT5AssetLocation, `GT5AssetAppraisedValue` = @GT5AssetAppraisedValue, `GT5As"& _ 
                "setRegistryExtLink` = @GT5AssetRegistryExtLink, `GT5idgteecustomertype` = @GT5id"& _ 
                "gteecustomertype, `GT6ProvGuaranteeNo` = @GT6ProvGuaranteeNo, `GT6ProvSubjectNoG"& _ 
                "uarantor` = @GT6ProvSubjectNoGuarantor, `GT6GuarantorName` = @GT6GuarantorName, "& _ 
                "`GT6GuaranteedAmount` = @GT6GuaranteedAmount, `GT6idcurrencyGuarantee` = @GT6idc"& _ 
                "urrencyGuarantee, `GT6ValidityStartDate` = @GT6ValidityStartDate, `GT6ValidityEn"& _ 
                "dDate` = @GT6ValidityEndDate, `GT6idguaranteestype` = @GT6idguaranteestype, `GT6"& _ 
                "AssetCode` = @GT6AssetCode, `GT6AssetDescription` = @GT6AssetDescription, `GT6As"& _ 
                "setLocation` = @GT6AssetLocation, `GT6AssetAppraisedValue` = @GT6AssetAppraisedV"& _ 
                "alue, `GT6AssetRegistryExtLink` = @GT6AssetRegistryExtLink, `GT6idgteecustomerty"& _ 
                "pe` = @GT6idgteecustomertype, `LS1ProvSubjectNoLink` = @LS1ProvSubjectNoLink, `L"& _ 
                "S1idciroleSubject` = @LS1idciroleSubject, `LS1NameLinkSubject` = @LS1NameLinkSub"& _ 
                "ject, `LS2ProvSubjectNoLink` = @LS2ProvSubjectNoLink, `LS2idciroleSubject` = @LS"& _ 
                "2idciroleSubject, `LS2NameLinkSubject` = @LS2NameLinkSubject, `LS3ProvSubjectNoL"& _ 
                "ink` = @LS3ProvSubjectNoLink, `LS3idciroleSubject` = @LS3idciroleSubject, `LS3Na"& _ 
                "meLinkSubject` = @LS3NameLinkSubject, `LS4ProvSubjectNoLink` = @LS4ProvSubjectNo"& _ 
                "Link, `LS4idciroleSubject` = @LS4idciroleSubject, `LS4NameLinkSubject` = @LS4Nam"& _ 
                "eLinkSubject, `LS5ProvSubjectNoLink` = @LS5ProvSubjectNoLink, `LS5idciroleSubjec"& _ 
                "t` = @LS5idciroleSubject, `LS5NameLinkSubject` = @LS5NameLinkSubject, `LS6ProvSu"& _ 
                "bjectNoLink` = @LS6ProvSubjectNoLink, `LS6idciroleSubject` = @LS6idciroleSubject"& _ 
                ", `LS6NameLinkSubject` = @LS6NameLinkSubject, `idloan` = @idloan, `idclient` = @"& _ 
                "idclient, `client_code` = @client_code, `client_name` = @client_name, `idgl4` = "& _ 
                "@idgl4, `loan_gl4_code` = @loan_gl4_code, `loan_short_name` = @loan_short_name W"& _ 
                "HERE (`idinscontract` = @Original_idinscontract)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@RecordType"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "RecordType"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ProviderCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ProviderCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@BranchCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "BranchCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ContractRefDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "ContractRefDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ProvSubjectNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ProvSubjectNo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idcirole"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idcirole"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ProvContractNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ProvContractNo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idinstallmentcontracttype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idinstallmentcontracttype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idcontractphase"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idcontractphase"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idcicontractstatus"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idcicontractstatus"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idcurrency"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idcurrency"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idorigcurrency"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idorigcurrency"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ContractStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "ContractStartDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ContractRequestDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "ContractRequestDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ContractEndPlannedDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "ContractEndPlannedDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ContractEndActualDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "ContractEndActualDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LastPaymentDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "LastPaymentDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idcireorgcredit"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idcireorgcredit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idyesnoBoardResFlag"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idyesnoBoardResFlag"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@FinancedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "FinancedAmount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@InstallmentsNumber"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "InstallmentsNumber"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idtxntype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idtxntype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idcreditpurpose"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idcreditpurpose"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idpaymentperiodicity"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idpaymentperiodicity"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idpaymentmethod"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idpaymentmethod"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@MonthlyPaymentAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "MonthlyPaymentAmount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@FirstPaymentDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "FirstPaymentDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LastPaymentAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LastPaymentAmount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NextPaymentDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "NextPaymentDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@NextPaymentAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "NextPaymentAmount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OutstandingPaymentsNumber"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "OutstandingPaymentsNumber"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OutstandingBalance"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OutstandingBalance"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OverduePaymentsNumber"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "OverduePaymentsNumber"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OverduePaymentsAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OverduePaymentsAmount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idoverduedays"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idoverduedays"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idgoodtype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idgoodtype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GoodValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GoodValue"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idnewused"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idnewused"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GoodBrand"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GoodBrand"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ManufacturingDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "ManufacturingDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@RegistrationNumber"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "RegistrationNumber"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1ProvGuaranteeNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1ProvGuaranteeNo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1ProvSubjectNoGuarantor"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1ProvSubjectNoGuarantor"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1GuarantorName"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1GuarantorName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1GuaranteedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1GuaranteedAmount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1idcurrencyGuarantee"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT1idcurrencyGuarantee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1ValidityStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT1ValidityStartDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1ValidityEndDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT1ValidityEndDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1idguaranteestype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT1idguaranteestype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1AssetCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1AssetCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1AssetDescription"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1AssetDescription"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1AssetLocation"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1AssetLocation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1AssetAppraisedValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1AssetAppraisedValue"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1AssetRegistryExtLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT1AssetRegistryExtLink"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT1idgteecustomertype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT1idgteecustomertype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2ProvGuaranteeNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2ProvGuaranteeNo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2ProvSubjectNoGuarantor"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2ProvSubjectNoGuarantor"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2GuarantorName"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2GuarantorName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2GuaranteedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2GuaranteedAmount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2idcurrencyGuarantee"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT2idcurrencyGuarantee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2ValidityStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT2ValidityStartDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2ValidityEndDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT2ValidityEndDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2idguaranteestype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT2idguaranteestype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2AssetCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2AssetCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2AssetDescription"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2AssetDescription"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2AssetLocation"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2AssetLocation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2AssetAppraisedValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2AssetAppraisedValue"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2AssetRegistryExtLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT2AssetRegistryExtLink"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT2idgteecustomertype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT2idgteecustomertype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3ProvGuaranteeNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3ProvGuaranteeNo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3ProvSubjectNoGuarantor"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3ProvSubjectNoGuarantor"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3GuarantorName"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3GuarantorName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3GuaranteedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3GuaranteedAmount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3idcurrencyGuarantee"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT3idcurrencyGuarantee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3ValidityStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT3ValidityStartDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3ValidityEndDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT3ValidityEndDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3idguaranteestype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT3idguaranteestype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3AssetCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3AssetCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3AssetDescription"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3AssetDescription"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3AssetLocation"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3AssetLocation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3AssetAppraisedValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3AssetAppraisedValue"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3AssetRegistryExtLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT3AssetRegistryExtLink"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT3idgteecustomertype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT3idgteecustomertype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4ProvGuaranteeNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4ProvGuaranteeNo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4ProvSubjectNoGuarantor"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4ProvSubjectNoGuarantor"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4GuarantorName"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4GuarantorName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4GuaranteedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4GuaranteedAmount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4idcurrencyGuarantee"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT4idcurrencyGuarantee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4ValidityStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT4ValidityStartDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4ValidityEndDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT4ValidityEndDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4idguaranteestype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT4idguaranteestype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4AssetCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4AssetCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4AssetDescription"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4AssetDescription"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4AssetLocation"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4AssetLocation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4AssetAppraisedValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4AssetAppraisedValue"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4AssetRegistryExtLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT4AssetRegistryExtLink"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT4idgteecustomertype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT4idgteecustomertype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5ProvGuaranteeNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5ProvGuaranteeNo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5ProvSubjectNoGuarantor"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5ProvSubjectNoGuarantor"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5GuarantorName"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5GuarantorName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5GuaranteedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5GuaranteedAmount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5idcurrencyGuarantee"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT5idcurrencyGuarantee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5ValidityStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT5ValidityStartDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5ValidityEndDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT5ValidityEndDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5idguaranteestype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT5idguaranteestype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5AssetCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5AssetCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5AssetDescription"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5AssetDescription"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5AssetLocation"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5AssetLocation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5AssetAppraisedValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5AssetAppraisedValue"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5AssetRegistryExtLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT5AssetRegistryExtLink"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT5idgteecustomertype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT5idgteecustomertype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6ProvGuaranteeNo"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6ProvGuaranteeNo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6ProvSubjectNoGuarantor"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6ProvSubjectNoGuarantor"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6GuarantorName"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6GuarantorName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6GuaranteedAmount"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6GuaranteedAmount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6idcurrencyGuarantee"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT6idcurrencyGuarantee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6ValidityStartDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT6ValidityStartDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6ValidityEndDate"
            param.DbType = Global.System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "GT6ValidityEndDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6idguaranteestype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT6idguaranteestype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6AssetCode"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6AssetCode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6AssetDescription"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6AssetDescription"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6AssetLocation"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6AssetLocation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6AssetAppraisedValue"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6AssetAppraisedValue"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6AssetRegistryExtLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "GT6AssetRegistryExtLink"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@GT6idgteecustomertype"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "GT6idgteecustomertype"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS1ProvSubjectNoLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS1ProvSubjectNoLink"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS1idciroleSubject"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "LS1idciroleSubject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS1NameLinkSubject"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS1NameLinkSubject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS2ProvSubjectNoLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS2ProvSubjectNoLink"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS2idciroleSubject"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "LS2idciroleSubject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS2NameLinkSubject"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS2NameLinkSubject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS3ProvSubjectNoLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS3ProvSubjectNoLink"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS3idciroleSubject"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "LS3idciroleSubject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS3NameLinkSubject"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS3NameLinkSubject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS4ProvSubjectNoLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS4ProvSubjectNoLink"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS4idciroleSubject"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "LS4idciroleSubject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS4NameLinkSubject"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS4NameLinkSubject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS5ProvSubjectNoLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS5ProvSubjectNoLink"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS5idciroleSubject"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "LS5idciroleSubject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS5NameLinkSubject"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS5NameLinkSubject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS6ProvSubjectNoLink"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS6ProvSubjectNoLink"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS6idciroleSubject"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "LS6idciroleSubject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@LS6NameLinkSubject"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "LS6NameLinkSubject"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idloan"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idloan"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idclient"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "idclient"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@client_code"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "client_code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@client_name"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "client_name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idgl4"
            param.DbType = Global.System.Data.DbType.UInt16
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt16
            param.IsNullable = true
            param.SourceColumn = "idgl4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@loan_gl4_code"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "loan_gl4_code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@loan_short_name"
            param.DbType = Global.System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "loan_short_name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_idinscontract"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "idinscontract"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = Global.SelroZo.My.MySettings.Default.citrussldbConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `idinscontract`, `RecordType`, `ProviderCode`, `BranchCode`, `ContractRef"& _ 
                "Date`, `ProvSubjectNo`, `idcirole`, `ProvContractNo`, `idinstallmentcontracttype"& _ 
                "`, `idcontractphase`, `idcicontractstatus`, `idcurrency`, `idorigcurrency`, `Con"& _ 
                "tractStartDate`, `ContractRequestDate`, `ContractEndPlannedDate`, `ContractEndAc"& _ 
                "tualDate`, `LastPaymentDate`, `idcireorgcredit`, `idyesnoBoardResFlag`, `Finance"& _ 
                "dAmount`, `InstallmentsNumber`, `idtxntype`, `idcreditpurpose`, `idpaymentperiod"& _ 
                "icity`, `idpaymentmethod`, `MonthlyPaymentAmount`, `FirstPaymentDate`, `LastPaym"& _ 
                "entAmount`, `NextPaymentDate`, `NextPaymentAmount`, `OutstandingPaymentsNumber`,"& _ 
                " `OutstandingBalance`, `OverduePaymentsNumber`, `OverduePaymentsAmount`, `idover"& _ 
                "duedays`, `idgoodtype`, `GoodValue`, `idnewused`, `GoodBrand`, `ManufacturingDat"& _ 
                "e`, `RegistrationNumber`, `GT1ProvGuaranteeNo`, `GT1ProvSubjectNoGuarantor`, `GT"& _ 
                "1GuarantorName`, `GT1GuaranteedAmount`, `GT1idcurrencyGuarantee`, `GT1ValiditySt"& _ 
                "artDate`, `GT1ValidityEndDate`, `GT1idguaranteestype`, `GT1AssetCode`, `GT1Asset"& _ 
                "Description`, `GT1AssetLocation`, `GT1AssetAppraisedValue`, `GT1AssetRegistryExt"& _ 
                "Link`, `GT1idgteecustomertype`, `GT2ProvGuaranteeNo`, `GT2ProvSubjectNoGuarantor"& _ 
                "`, `GT2GuarantorName`, `GT2GuaranteedAmount`, `GT2idcurrencyGuarantee`, `GT2Vali"& _ 
                "dityStartDate`, `GT2ValidityEndDate`, `GT2idguaranteestype`, `GT2AssetCode`, `GT"& _ 
                "2AssetDescription`, `GT2AssetLocation`, `GT2AssetAppraisedValue`, `GT2AssetRegis"& _ 
                "tryExtLink`, `GT2idgteecustomertype`, `GT3ProvGuaranteeNo`, `GT3ProvSubjectNoGua"& _ 
                "rantor`, `GT3GuarantorName`, `GT3GuaranteedAmount`, `GT3idcurrencyGuarantee`, `G"& _ 
                "T3ValidityStartDate`, `GT3ValidityEndDate`, `GT3idguaranteestype`, `GT3AssetCode"& _ 
                "`, `GT3AssetDescription`, `GT3AssetLocation`, `GT3AssetAppraisedValue`, `GT3Asse"& _ 
                "tRegistryExtLink`, `GT3idgteecustomertype`, `GT4ProvGuaranteeNo`, `GT4ProvSubjec"& _ 
                "tNoGuarantor`, `GT4GuarantorName`, `GT4GuaranteedAmount`, `GT4idcurrencyGuarante"& _ 
                "e`, `GT4ValidityStartDate`, `GT4ValidityEndDate`, `GT4idguaranteestype`, `GT4Ass"& _ 
                "etCode`, `GT4AssetDescription`, `GT4AssetLocation`, `GT4AssetAppraisedValue`, `G"& _ 
                "T4AssetRegistryExtLink`, `GT4idgteecustomertype`, `GT5ProvGuaranteeNo`, `GT5Prov"& _ 
                "SubjectNoGuarantor`, `GT5GuarantorName`, `GT5GuaranteedAmount`, `GT5idcurrencyGu"& _ 
                "arantee`, `GT5ValidityStartDate`, `GT5ValidityEndDate`, `GT5idguaranteestype`, `"& _ 
                "GT5AssetCode`, `GT5AssetDescription`, `GT5AssetLocation`, `GT5AssetAppraisedValu"& _ 
                "e`, `GT5AssetRegistryExtLink`, `GT5idgteecustomertype`, `GT6ProvGuaranteeNo`, `G"& _ 
                "T6ProvSubjectNoGuarantor`, `GT6GuarantorName`, `GT6GuaranteedAmount`, `GT6idcurr"& _ 
                "encyGuarantee`, `GT6ValidityStartDate`, `GT6ValidityEndDate`, `GT6idguaranteesty"& _ 
                "pe`, `GT6AssetCode`, `GT6AssetDescription`, `GT6AssetLocation`, `GT6AssetApprais"& _ 
                "edValue`, `GT6AssetRegistryExtLink`, `GT6idgteecustomertype`, `LS1ProvSubjectNoL"& _ 
                "ink`, `LS1idciroleSubject`, `LS1NameLinkSubject`, `LS2ProvSubjectNoLink`, `LS2id"& _ 
                "ciroleSubject`, `LS2NameLinkSubject`, `LS3ProvSubjectNoLink`, `LS3idciroleSubjec"& _ 
                "t`, `LS3NameLinkSubject`, `LS4ProvSubjectNoLink`, `LS4idciroleSubject`, `LS4Name"& _ 
                "LinkSubject`, `LS5ProvSubjectNoLink`, `LS5idciroleSubject`, `LS5NameLinkSubject`"& _ 
                ", `LS6ProvSubjectNoLink`, `LS6idciroleSubject`, `LS6NameLinkSubject`, `idloan`, "& _ 
                "`idclient`, `client_code`, `client_name`, `idgl4`, `loan_gl4_code`, `loan_short_"& _ 
                "name` FROM `lanlafen_inscontract`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As InsContractsDataSet.lanlafen_inscontractDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As InsContractsDataSet.lanlafen_inscontractDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace
