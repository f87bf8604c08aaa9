Namespace DisplayInsContractsDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class lanlafen_inscontractTableAdapter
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
            tableMapping.ColumnMappings.Add("idloan", "idloan")
            tableMapping.ColumnMappings.Add("idclient", "idclient")
            tableMapping.ColumnMappings.Add("client_code", "client_code")
            tableMapping.ColumnMappings.Add("client_name", "client_name")
            tableMapping.ColumnMappings.Add("idgl4", "idgl4")
            tableMapping.ColumnMappings.Add("loan_gl4_code", "loan_gl4_code")
            tableMapping.ColumnMappings.Add("loan_short_name", "loan_short_name")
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
            tableMapping.ColumnMappings.Add("val_cirole", "val_cirole")
            tableMapping.ColumnMappings.Add("val_instcontype", "val_instcontype")
            tableMapping.ColumnMappings.Add("val_contractphase", "val_contractphase")
            tableMapping.ColumnMappings.Add("val_cicontractstatus", "val_cicontractstatus")
            tableMapping.ColumnMappings.Add("CurrencyValue1", "CurrencyValue1")
            tableMapping.ColumnMappings.Add("CurrencyValue2", "CurrencyValue2")
            tableMapping.ColumnMappings.Add("val_cireorgcredit", "val_cireorgcredit")
            tableMapping.ColumnMappings.Add("val_yesno", "val_yesno")
            tableMapping.ColumnMappings.Add("val_txntype", "val_txntype")
            tableMapping.ColumnMappings.Add("val_creditpurpose", "val_creditpurpose")
            tableMapping.ColumnMappings.Add("val_paymentperiodicity", "val_paymentperiodicity")
            tableMapping.ColumnMappings.Add("val_paymentmethod", "val_paymentmethod")
            tableMapping.ColumnMappings.Add("val_overduedays", "val_overduedays")
            tableMapping.ColumnMappings.Add("val_goodtype", "val_goodtype")
            tableMapping.ColumnMappings.Add("val_newused", "val_newused")
            tableMapping.ColumnMappings.Add("CurrencyValue3", "CurrencyValue3")
            tableMapping.ColumnMappings.Add("GuaranteeType1", "GuaranteeType1")
            tableMapping.ColumnMappings.Add("GuaranteeCustType1", "GuaranteeCustType1")
            tableMapping.ColumnMappings.Add("CurrencyValue4", "CurrencyValue4")
            tableMapping.ColumnMappings.Add("GuaranteeType2", "GuaranteeType2")
            tableMapping.ColumnMappings.Add("GuaranteeCustType2", "GuaranteeCustType2")
            tableMapping.ColumnMappings.Add("CurrencyValue5", "CurrencyValue5")
            tableMapping.ColumnMappings.Add("GuaranteeType3", "GuaranteeType3")
            tableMapping.ColumnMappings.Add("GuaranteeCustType3", "GuaranteeCustType3")
            tableMapping.ColumnMappings.Add("CurrencyValue6", "CurrencyValue6")
            tableMapping.ColumnMappings.Add("GuaranteeType4", "GuaranteeType4")
            tableMapping.ColumnMappings.Add("GuaranteeCustType4", "GuaranteeCustType4")
            tableMapping.ColumnMappings.Add("CurrencyValue7", "CurrencyValue7")
            tableMapping.ColumnMappings.Add("GuaranteeType5", "GuaranteeType5")
            tableMapping.ColumnMappings.Add("GuaranteeCustType5", "GuaranteeCustType5")
            tableMapping.ColumnMappings.Add("CurrencyValue8", "CurrencyValue8")
            tableMapping.ColumnMappings.Add("GuaranteeType6", "GuaranteeType6")
            tableMapping.ColumnMappings.Add("GuaranteeCustType6", "GuaranteeCustType6")
            tableMapping.ColumnMappings.Add("LinkedSubjectRole1", "LinkedSubjectRole1")
            tableMapping.ColumnMappings.Add("LinkedSubjectRole2", "LinkedSubjectRole2")
            tableMapping.ColumnMappings.Add("LinkedSubjectRole3", "LinkedSubjectRole3")
            tableMapping.ColumnMappings.Add("LinkedSubjectRole4", "LinkedSubjectRole4")
            tableMapping.ColumnMappings.Add("LinkedSubjectRole5", "LinkedSubjectRole5")
            tableMapping.ColumnMappings.Add("LinkedSubjectRole6", "LinkedSubjectRole6")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection(0).CommandText = "SELECT        lanlafen_inscontract.idinscontract, lanlafen_inscontract.idloan, lanlafen_inscontract.idclient, lanlafen_inscontract.client_code, lanlafen_inscontract.client_name, lanlafen_inscontract.idgl4, lanlafen_inscontract.loan_gl4_code, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.loan_short_name, lanlafen_inscontract.RecordType, lanlafen_inscontract.ProviderCode, lanlafen_inscontract.BranchCode, lanlafen_inscontract.ContractRefDate, lanlafen_inscontract.ProvSubjectNo, lanlafen_inscontract.idcirole, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.ProvContractNo, lanlafen_inscontract.idinstallmentcontracttype, lanlafen_inscontract.idcontractphase, lanlafen_inscontract.idcicontractstatus, lanlafen_inscontract.idcurrency, lanlafen_inscontract.idorigcurrency, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.ContractStartDate, lanlafen_inscontract.ContractRequestDate, lanlafen_inscontract.ContractEndPlannedDate, lanlafen_inscontract.ContractEndActualDate, lanlafen_inscontract.LastPaymentDate, lanlafen_inscontract.idcireorgcredit, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.idyesnoBoardResFlag, lanlafen_inscontract.FinancedAmount, lanlafen_inscontract.InstallmentsNumber, lanlafen_inscontract.idtxntype, lanlafen_inscontract.idcreditpurpose, lanlafen_inscontract.idpaymentperiodicity, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.idpaymentmethod, lanlafen_inscontract.MonthlyPaymentAmount, lanlafen_inscontract.FirstPaymentDate, lanlafen_inscontract.LastPaymentAmount, lanlafen_inscontract.NextPaymentDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.NextPaymentAmount, lanlafen_inscontract.OutstandingPaymentsNumber, lanlafen_inscontract.OutstandingBalance, lanlafen_inscontract.OverduePaymentsNumber, lanlafen_inscontract.OverduePaymentsAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.idoverduedays, lanlafen_inscontract.idgoodtype, lanlafen_inscontract.GoodValue, lanlafen_inscontract.idnewused, lanlafen_inscontract.GoodBrand, lanlafen_inscontract.ManufacturingDate, lanlafen_inscontract.RegistrationNumber, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT1ProvGuaranteeNo, lanlafen_inscontract.GT1ProvSubjectNoGuarantor, lanlafen_inscontract.GT1GuarantorName, lanlafen_inscontract.GT1GuaranteedAmount, lanlafen_inscontract.GT1idcurrencyGuarantee, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT1ValidityStartDate, lanlafen_inscontract.GT1ValidityEndDate, lanlafen_inscontract.GT1idguaranteestype, lanlafen_inscontract.GT1AssetCode, lanlafen_inscontract.GT1AssetDescription, lanlafen_inscontract.GT1AssetLocation, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT1AssetAppraisedValue, lanlafen_inscontract.GT1AssetRegistryExtLink, lanlafen_inscontract.GT1idgteecustomertype, lanlafen_inscontract.GT2ProvGuaranteeNo, lanlafen_inscontract.GT2ProvSubjectNoGuarantor, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT2GuarantorName, lanlafen_inscontract.GT2GuaranteedAmount, lanlafen_inscontract.GT2idcurrencyGuarantee, lanlafen_inscontract.GT2ValidityStartDate, lanlafen_inscontract.GT2ValidityEndDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT2idguaranteestype, lanlafen_inscontract.GT2AssetCode, lanlafen_inscontract.GT2AssetDescription, lanlafen_inscontract.GT2AssetLocation, lanlafen_inscontract.GT2AssetAppraisedValue, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT2AssetRegistryExtLink, lanlafen_inscontract.GT2idgteecustomertype, lanlafen_inscontract.GT3ProvGuaranteeNo, lanlafen_inscontract.GT3ProvSubjectNoGuarantor, lanlafen_inscontract.GT3GuarantorName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT3GuaranteedAmount, lanlafen_inscontract.GT3idcurrencyGuarantee, lanlafen_inscontract.GT3ValidityStartDate, lanlafen_inscontract.GT3ValidityEndDate, lanlafen_inscontract.GT3idguaranteestype, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT3AssetCode, lanlafen_inscontract.GT3AssetDescription, lanlafen_inscontract.GT3AssetLocation, lanlafen_inscontract.GT3AssetAppraisedValue, lanlafen_inscontract.GT3AssetRegistryExtLink, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT3idgteecustomertype, lanlafen_inscontract.GT4ProvGuaranteeNo, lanlafen_inscontract.GT4ProvSubjectNoGuarantor, lanlafen_inscontract.GT4GuarantorName, lanlafen_inscontract.GT4GuaranteedAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT4idcurrencyGuarantee, lanlafen_inscontract.GT4ValidityStartDate, lanlafen_inscontract.GT4ValidityEndDate, lanlafen_inscontract.GT4idguaranteestype, lanlafen_inscontract.GT4AssetCode, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT4AssetDescription, lanlafen_inscontract.GT4AssetLocation, lanlafen_inscontract.GT4AssetAppraisedValue, lanlafen_inscontract.GT4AssetRegistryExtLink, lanlafen_inscontract.GT4idgteecustomertype, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT5ProvGuaranteeNo, lanlafen_inscontract.GT5ProvSubjectNoGuarantor, lanlafen_inscontract.GT5GuarantorName, lanlafen_inscontract.GT5GuaranteedAmount, lanlafen_inscontract.GT5idcurrencyGuarantee, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT5ValidityStartDate, lanlafen_inscontract.GT5ValidityEndDate, lanlafen_inscontract.GT5idguaranteestype, lanlafen_inscontract.GT5AssetCode, lanlafen_inscontract.GT5AssetDescription, lanlafen_inscontract.GT5AssetLocation, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT5AssetAppraisedValue, lanlafen_inscontract.GT5AssetRegistryExtLink, lanlafen_inscontract.GT5idgteecustomertype, lanlafen_inscontract.GT6ProvGuaranteeNo, lanlafen_inscontract.GT6ProvSubjectNoGuarantor, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT6GuarantorName, lanlafen_inscontract.GT6GuaranteedAmount, lanlafen_inscontract.GT6idcurrencyGuarantee, lanlafen_inscontract.GT6ValidityStartDate, lanlafen_inscontract.GT6ValidityEndDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT6idguaranteestype, lanlafen_inscontract.GT6AssetCode, lanlafen_inscontract.GT6AssetDescription, lanlafen_inscontract.GT6AssetLocation, lanlafen_inscontract.GT6AssetAppraisedValue, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.GT6AssetRegistryExtLink, lanlafen_inscontract.GT6idgteecustomertype, lanlafen_inscontract.LS1ProvSubjectNoLink, lanlafen_inscontract.LS1idciroleSubject, lanlafen_inscontract.LS1NameLinkSubject, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.LS2ProvSubjectNoLink, lanlafen_inscontract.LS2idciroleSubject, lanlafen_inscontract.LS2NameLinkSubject, lanlafen_inscontract.LS3ProvSubjectNoLink, lanlafen_inscontract.LS3idciroleSubject, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.LS3NameLinkSubject, lanlafen_inscontract.LS4ProvSubjectNoLink, lanlafen_inscontract.LS4idciroleSubject, lanlafen_inscontract.LS4NameLinkSubject, lanlafen_inscontract.LS5ProvSubjectNoLink, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_inscontract.LS5idciroleSubject, lanlafen_inscontract.LS5NameLinkSubject, lanlafen_inscontract.LS6ProvSubjectNoLink, lanlafen_inscontract.LS6idciroleSubject, lanlafen_inscontract.LS6NameLinkSubject, lanlafen_ci_role.val_cirole, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_installmentcontracttype.val_instcontype, lanlafen_ci_contractphase.val_contractphase, lanlafen_ci_contractstatus.val_cicontractstatus, lanlafen_id_currency.val_currency AS CurrencyValue1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency2.val_currency AS CurrencyValue2, lanlafen_ci_reorgcredit.val_cireorgcredit, lanlafen_id_yesno.val_yesno, lanlafen_ci_transactiontype.val_txntype, lanlafen_cn_creditpurpose.val_creditpurpose, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_paymentperiodicity.val_paymentperiodicity, lanlafen_ci_paymentmethod.val_paymentmethod, lanlafen_ci_overduedays.val_overduedays, lanlafen_ci_goodtype.val_goodtype, lanlafen_ci_newused.val_newused, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency3.val_currency AS CurrencyValue3, lanlafen_cn_guarantees.val_guarantees AS GuaranteeType1, lanlafen_cn_guaranteecustomertype.val_gteecustomertype AS GuaranteeCustType1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency4.val_currency AS CurrencyValue4, lanlafen_cn_guarantees2.val_guarantees AS GuaranteeType2, lanlafen_cn_guaranteecustomertype2.val_gteecustomertype AS GuaranteeCustType2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency5.val_currency AS CurrencyValue5, lanlafen_cn_guarantees3.val_guarantees AS GuaranteeType3, lanlafen_cn_guaranteecustomertype3.val_gteecustomertype AS GuaranteeCustType3, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency6.val_currency AS CurrencyValue6, lanlafen_cn_guarantees4.val_guarantees AS GuaranteeType4, lanlafen_cn_guaranteecustomertype4.val_gteecustomertype AS GuaranteeCustType4, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency7.val_currency AS CurrencyValue7, lanlafen_cn_guarantees5.val_guarantees AS GuaranteeType5, lanlafen_cn_guaranteecustomertype5.val_gteecustomertype AS GuaranteeCustType5, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency8.val_currency AS CurrencyValue8, lanlafen_cn_guarantees6.val_guarantees AS GuaranteeType6, lanlafen_cn_guaranteecustomertype6.val_gteecustomertype AS GuaranteeCustType6, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_role2.val_cirole AS LinkedSubjectRole1, lanlafen_ci_role3.val_cirole AS LinkedSubjectRole2, lanlafen_ci_role4.val_cirole AS LinkedSubjectRole3, lanlafen_ci_role5.val_cirole AS LinkedSubjectRole4, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_role6.val_cirole AS LinkedSubjectRole5, lanlafen_ci_role7.val_cirole AS LinkedSubjectRole6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "FROM            lanlafen_inscontract LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_role7 ON lanlafen_inscontract.LS6idciroleSubject = lanlafen_ci_role7.idcirole LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_role6 ON lanlafen_inscontract.LS5idciroleSubject = lanlafen_ci_role6.idcirole LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_role5 ON lanlafen_inscontract.LS4idciroleSubject = lanlafen_ci_role5.idcirole LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_role4 ON lanlafen_inscontract.LS3idciroleSubject = lanlafen_ci_role4.idcirole LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_role3 ON lanlafen_inscontract.LS2idciroleSubject = lanlafen_ci_role3.idcirole LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_role2 ON lanlafen_inscontract.LS1idciroleSubject = lanlafen_ci_role2.idcirole LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_cn_guaranteecustomertype6 ON lanlafen_inscontract.GT6idgteecustomertype = lanlafen_cn_guaranteecustomertype6.idgteecustomertype LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_cn_guarantees6 ON lanlafen_inscontract.GT6idguaranteestype = lanlafen_cn_guarantees6.idguarantees LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency8 ON lanlafen_inscontract.GT6idcurrencyGuarantee = lanlafen_id_currency8.idcurrency LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_cn_guaranteecustomertype5 ON lanlafen_inscontract.GT5idgteecustomertype = lanlafen_cn_guaranteecustomertype5.idgteecustomertype LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_cn_guarantees5 ON lanlafen_inscontract.GT5idguaranteestype = lanlafen_cn_guarantees5.idguarantees LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency7 ON lanlafen_inscontract.GT5idcurrencyGuarantee = lanlafen_id_currency7.idcurrency LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_cn_guaranteecustomertype4 ON lanlafen_inscontract.GT4idgteecustomertype = lanlafen_cn_guaranteecustomertype4.idgteecustomertype LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_cn_guarantees4 ON lanlafen_inscontract.GT4idguaranteestype = lanlafen_cn_guarantees4.idguarantees LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency6 ON lanlafen_inscontract.GT4idcurrencyGuarantee = lanlafen_id_currency6.idcurrency LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_cn_guaranteecustomertype3 ON lanlafen_inscontract.GT3idgteecustomertype = lanlafen_cn_guaranteecustomertype3.idgteecustomertype LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_cn_guarantees3 ON lanlafen_inscontract.GT3idguaranteestype = lanlafen_cn_guarantees3.idguarantees LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency5 ON lanlafen_inscontract.GT3idcurrencyGuarantee = lanlafen_id_currency5.idcurrency LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_cn_guaranteecustomertype2 ON lanlafen_inscontract.GT2idgteecustomertype = lanlafen_cn_guaranteecustomertype2.idgteecustomertype LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_cn_guarantees2 ON lanlafen_inscontract.GT2idguaranteestype = lanlafen_cn_guarantees2.idguarantees LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency4 ON lanlafen_inscontract.GT2idcurrencyGuarantee = lanlafen_id_currency4.idcurrency LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_cn_guaranteecustomertype ON lanlafen_inscontract.GT1idgteecustomertype = lanlafen_cn_guaranteecustomertype.idgteecustomertype LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_cn_guarantees ON lanlafen_inscontract.GT1idguaranteestype = lanlafen_cn_guarantees.idguarantees LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency2 ON lanlafen_inscontract.idorigcurrency = lanlafen_id_currency2.idcurrency LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency3 ON lanlafen_inscontract.GT1idcurrencyGuarantee = lanlafen_id_currency3.idcurrency LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_newused ON lanlafen_inscontract.idnewused = lanlafen_ci_newused.idnewused LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_goodtype ON lanlafen_inscontract.idgoodtype = lanlafen_ci_goodtype.idgoodtype LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_overduedays ON lanlafen_inscontract.idoverduedays = lanlafen_ci_overduedays.idoverduedays LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_paymentmethod ON lanlafen_inscontract.idpaymentmethod = lanlafen_ci_paymentmethod.idpaymentmethod LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_paymentperiodicity ON lanlafen_inscontract.idpaymentperiodicity = lanlafen_ci_paymentperiodicity.idpaymentperiodicity LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_cn_creditpurpose ON lanlafen_inscontract.idcreditpurpose = lanlafen_cn_creditpurpose.idcreditpurpose LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_transactiontype ON lanlafen_inscontract.idtxntype = lanlafen_ci_transactiontype.idtxntype LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_yesno ON lanlafen_inscontract.idyesnoBoardResFlag = lanlafen_id_yesno.idyesno LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_reorgcredit ON lanlafen_inscontract.idcireorgcredit = lanlafen_ci_reorgcredit.idcireorgcredit LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_id_currency ON lanlafen_inscontract.idcurrency = lanlafen_id_currency.idcurrency LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_contractstatus ON lanlafen_inscontract.idcicontractstatus = lanlafen_ci_contractstatus.idcicontractstatus LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_contractphase ON lanlafen_inscontract.idcontractphase = lanlafen_ci_contractphase.idcontractphase LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_installmentcontracttype ON lanlafen_inscontract.idinstallmentcontracttype = lanlafen_ci_installmentcontracttype.idinstallmentcontracttype LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         lanlafen_ci_role ON lanlafen_inscontract.idcirole = lanlafen_ci_role.idcirole"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DisplayInsContractsDataSet.lanlafen_inscontractDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DisplayInsContractsDataSet.lanlafen_inscontractDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DisplayInsContractsDataSet.lanlafen_inscontractDataTable = New DisplayInsContractsDataSet.lanlafen_inscontractDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
