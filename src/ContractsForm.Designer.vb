<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContractsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim FileReferenceDateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContractsForm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.FileReferenceDateLabel1 = New System.Windows.Forms.Label
        Me.Lanlafen_headerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_headerDataSet = New SelroZo.lanlafen_headerDataSet
        Me.BranchCodeLabel = New System.Windows.Forms.Label
        Me.ProviderCodeLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Lanlafen_inscontractDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.idloan = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.idclient = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.client_code = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.client_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.idgl4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.loan_gl4_code = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.loan_short_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CIInstConTypeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CIInstConTypeLookupDataSet = New SelroZo.CIInstConTypeLookupDataSet
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CIRoleLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CIRoleLookupDataSet = New SelroZo.CIRoleLookupDataSet
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CIContractPhaseLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CIContractPhaseLookupDataSet = New SelroZo.CIContractPhaseLookupDataSet
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CIContractStatusLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CIContractStatusLookupDataSet = New SelroZo.CIContractStatusLookupDataSet
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CurrencyLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurrencyLookupDataSet = New SelroZo.CurrencyLookupDataSet
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CIReorgCreditLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CIReorgCreditLookupDataSet = New SelroZo.CIReorgCreditLookupDataSet
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.YesNoLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YesNoLookupDataSet = New SelroZo.YesNoLookupDataSet
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CITransTypeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CITransTypeLookupDataSet = New SelroZo.CITransTypeLookupDataSet
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CreditPurposeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CNCreditPurposeLookupDataSet = New SelroZo.CNCreditPurposeLookupDataSet
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CIPaymentPeriodLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CIPaymentPeriodLookupDataSet = New SelroZo.CIPaymentPeriodLookupDataSet
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.PaymentMethodLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CIPaymentMethodLookupDataSet = New SelroZo.CIPaymentMethodLookupDataSet
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.OverdueDaysLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CIOverdueDaysLookupDataSet = New SelroZo.CIOverdueDaysLookupDataSet
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.GoodTypeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CIGoodTypeLookupDataSet = New SelroZo.CIGoodTypeLookupDataSet
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.NewUsedLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CINewUsedLookupDataSet = New SelroZo.CINewUsedLookupDataSet
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.GteeTypeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CNGteeTypeLookupDataSet = New SelroZo.CNGteeTypeLookupDataSet
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.GteeCustTypeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CNGteeCustTypeLookupDataSet = New SelroZo.CNGteeCustTypeLookupDataSet
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn130 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn133 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Lanlafen_inscontractBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InsContractsDataSet = New SelroZo.InsContractsDataSet
        Me.Lanlafen_inscontractBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.DeleteAllToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Lanlafen_inscontractBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.CloseToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.SelBranchToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SetBranchToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SetProvCodeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.FindTextToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.FindToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.FindContractNoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.UpdateLoansBalToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SelProviderCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_settings_pcDataSet = New SelroZo.lanlafen_settings_pcDataSet
        Me.Lanlafen_settingsTableAdapter = New SelroZo.lanlafen_settings_pcDataSetTableAdapters.lanlafen_settingsTableAdapter
        Me.Lanlafen_inscontractTableAdapter = New SelroZo.InsContractsDataSetTableAdapters.lanlafen_inscontractTableAdapter
        Me.TableAdapterManager = New SelroZo.InsContractsDataSetTableAdapters.TableAdapterManager
        Me.Lanlafen_ci_roleTableAdapter = New SelroZo.CIRoleLookupDataSetTableAdapters.lanlafen_ci_roleTableAdapter
        Me.Lanlafen_ci_installmentcontracttypeTableAdapter = New SelroZo.CIInstConTypeLookupDataSetTableAdapters.lanlafen_ci_installmentcontracttypeTableAdapter
        Me.Lanlafen_ci_contractphaseTableAdapter = New SelroZo.CIContractPhaseLookupDataSetTableAdapters.lanlafen_ci_contractphaseTableAdapter
        Me.Lanlafen_ci_contractstatusTableAdapter = New SelroZo.CIContractStatusLookupDataSetTableAdapters.lanlafen_ci_contractstatusTableAdapter
        Me.Lanlafen_id_currencyTableAdapter = New SelroZo.CurrencyLookupDataSetTableAdapters.lanlafen_id_currencyTableAdapter
        Me.Lanlafen_ci_reorgcreditTableAdapter = New SelroZo.CIReorgCreditLookupDataSetTableAdapters.lanlafen_ci_reorgcreditTableAdapter
        Me.Lanlafen_id_yesnoTableAdapter = New SelroZo.YesNoLookupDataSetTableAdapters.lanlafen_id_yesnoTableAdapter
        Me.Lanlafen_ci_transactiontypeTableAdapter = New SelroZo.CITransTypeLookupDataSetTableAdapters.lanlafen_ci_transactiontypeTableAdapter
        Me.Lanlafen_cn_creditpurposeTableAdapter = New SelroZo.CNCreditPurposeLookupDataSetTableAdapters.lanlafen_cn_creditpurposeTableAdapter
        Me.Lanlafen_ci_paymentperiodicityTableAdapter = New SelroZo.CIPaymentPeriodLookupDataSetTableAdapters.lanlafen_ci_paymentperiodicityTableAdapter
        Me.Lanlafen_ci_paymentmethodTableAdapter = New SelroZo.CIPaymentMethodLookupDataSetTableAdapters.lanlafen_ci_paymentmethodTableAdapter
        Me.Lanlafen_ci_overduedaysTableAdapter = New SelroZo.CIOverdueDaysLookupDataSetTableAdapters.lanlafen_ci_overduedaysTableAdapter
        Me.Lanlafen_ci_goodtypeTableAdapter = New SelroZo.CIGoodTypeLookupDataSetTableAdapters.lanlafen_ci_goodtypeTableAdapter
        Me.Lanlafen_ci_newusedTableAdapter = New SelroZo.CINewUsedLookupDataSetTableAdapters.lanlafen_ci_newusedTableAdapter
        Me.Lanlafen_cn_guaranteesTableAdapter = New SelroZo.CNGteeTypeLookupDataSetTableAdapters.lanlafen_cn_guaranteesTableAdapter
        Me.Lanlafen_cn_guaranteecustomertypeTableAdapter = New SelroZo.CNGteeCustTypeLookupDataSetTableAdapters.lanlafen_cn_guaranteecustomertypeTableAdapter
        Me.Lanlafen_headerTableAdapter = New SelroZo.lanlafen_headerDataSetTableAdapters.lanlafen_headerTableAdapter
        Me.TableAdapterManager1 = New SelroZo.lanlafen_headerDataSetTableAdapters.TableAdapterManager
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.CancelToolStripButton = New System.Windows.Forms.ToolStripButton
        FileReferenceDateLabel = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Lanlafen_headerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_headerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.Lanlafen_inscontractDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIInstConTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIInstConTypeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIRoleLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIRoleLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIContractPhaseLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIContractPhaseLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIContractStatusLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIContractStatusLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIReorgCreditLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIReorgCreditLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YesNoLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YesNoLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CITransTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CITransTypeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreditPurposeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CNCreditPurposeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIPaymentPeriodLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIPaymentPeriodLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentMethodLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIPaymentMethodLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OverdueDaysLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIOverdueDaysLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoodTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIGoodTypeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewUsedLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CINewUsedLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GteeTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CNGteeTypeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GteeCustTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CNGteeCustTypeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_inscontractBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsContractsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_inscontractBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Lanlafen_inscontractBindingNavigator.SuspendLayout()
        CType(Me.SelProviderCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_settings_pcDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FileReferenceDateLabel
        '
        FileReferenceDateLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        FileReferenceDateLabel.AutoSize = True
        FileReferenceDateLabel.Location = New System.Drawing.Point(700, 21)
        FileReferenceDateLabel.Name = "FileReferenceDateLabel"
        FileReferenceDateLabel.Size = New System.Drawing.Size(105, 13)
        FileReferenceDateLabel.TabIndex = 8
        FileReferenceDateLabel.Text = "File Reference Date:"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.SplitContainer1.Panel1.Controls.Add(FileReferenceDateLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FileReferenceDateLabel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BranchCodeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ProviderCodeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1336, 391)
        Me.SplitContainer1.SplitterDistance = 51
        Me.SplitContainer1.TabIndex = 1
        '
        'FileReferenceDateLabel1
        '
        Me.FileReferenceDateLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FileReferenceDateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_headerBindingSource, "FileReferenceDate", True))
        Me.FileReferenceDateLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileReferenceDateLabel1.Location = New System.Drawing.Point(823, 21)
        Me.FileReferenceDateLabel1.Name = "FileReferenceDateLabel1"
        Me.FileReferenceDateLabel1.Size = New System.Drawing.Size(100, 20)
        Me.FileReferenceDateLabel1.TabIndex = 9
        Me.FileReferenceDateLabel1.Text = "mm/dd/yyyy"
        '
        'Lanlafen_headerBindingSource
        '
        Me.Lanlafen_headerBindingSource.DataMember = "lanlafen_header"
        Me.Lanlafen_headerBindingSource.DataSource = Me.Lanlafen_headerDataSet
        '
        'Lanlafen_headerDataSet
        '
        Me.Lanlafen_headerDataSet.DataSetName = "lanlafen_headerDataSet"
        Me.Lanlafen_headerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BranchCodeLabel
        '
        Me.BranchCodeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BranchCodeLabel.AutoSize = True
        Me.BranchCodeLabel.Location = New System.Drawing.Point(1129, 21)
        Me.BranchCodeLabel.Name = "BranchCodeLabel"
        Me.BranchCodeLabel.Size = New System.Drawing.Size(72, 13)
        Me.BranchCodeLabel.TabIndex = 4
        Me.BranchCodeLabel.Text = "Branch Code:"
        '
        'ProviderCodeLabel
        '
        Me.ProviderCodeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProviderCodeLabel.AutoSize = True
        Me.ProviderCodeLabel.Location = New System.Drawing.Point(955, 21)
        Me.ProviderCodeLabel.Name = "ProviderCodeLabel"
        Me.ProviderCodeLabel.Size = New System.Drawing.Size(77, 13)
        Me.ProviderCodeLabel.TabIndex = 3
        Me.ProviderCodeLabel.Text = "Provider Code:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(278, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CI - Installment Contracts"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Lanlafen_inscontractDataGridView)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Lanlafen_inscontractBindingNavigator)
        Me.SplitContainer2.Size = New System.Drawing.Size(1336, 336)
        Me.SplitContainer2.SplitterDistance = 289
        Me.SplitContainer2.TabIndex = 0
        '
        'Lanlafen_inscontractDataGridView
        '
        Me.Lanlafen_inscontractDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Lanlafen_inscontractDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle34
        Me.Lanlafen_inscontractDataGridView.AutoGenerateColumns = False
        Me.Lanlafen_inscontractDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.Lanlafen_inscontractDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lanlafen_inscontractDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.Lanlafen_inscontractDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Lanlafen_inscontractDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.idloan, Me.idclient, Me.client_code, Me.client_name, Me.idgl4, Me.loan_gl4_code, Me.loan_short_name, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144})
        Me.Lanlafen_inscontractDataGridView.DataSource = Me.Lanlafen_inscontractBindingSource
        Me.Lanlafen_inscontractDataGridView.AllowUserToAddRows = False
        Me.Lanlafen_inscontractDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lanlafen_inscontractDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Lanlafen_inscontractDataGridView.MultiSelect = False
        Me.Lanlafen_inscontractDataGridView.Name = "Lanlafen_inscontractDataGridView"
        Me.Lanlafen_inscontractDataGridView.Size = New System.Drawing.Size(1334, 287)
        Me.Lanlafen_inscontractDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idinscontract"
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Record ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'idloan
        '
        Me.idloan.DataPropertyName = "idloan"
        Me.idloan.Frozen = True
        Me.idloan.HeaderText = "Welneto Loan Record ID"
        Me.idloan.Name = "idloan"
        Me.idloan.ReadOnly = True
        '
        'idclient
        '
        Me.idclient.DataPropertyName = "idclient"
        Me.idclient.Frozen = True
        Me.idclient.HeaderText = "Welneto Client Record ID"
        Me.idclient.Name = "idclient"
        Me.idclient.Visible = False
        '
        'client_code
        '
        Me.client_code.DataPropertyName = "client_code"
        Me.client_code.Frozen = True
        Me.client_code.HeaderText = "Client Code"
        Me.client_code.MaxInputLength = 20
        Me.client_code.Name = "client_code"
        '
        'client_name
        '
        Me.client_name.DataPropertyName = "client_name"
        Me.client_name.Frozen = True
        Me.client_name.HeaderText = "Client Name"
        Me.client_name.MaxInputLength = 60
        Me.client_name.Name = "client_name"
        Me.client_name.Width = 200
        '
        'idgl4
        '
        Me.idgl4.DataPropertyName = "idgl4"
        Me.idgl4.Frozen = True
        Me.idgl4.HeaderText = "Loan Account Record ID"
        Me.idgl4.Name = "idgl4"
        Me.idgl4.Visible = False
        '
        'loan_gl4_code
        '
        Me.loan_gl4_code.DataPropertyName = "loan_gl4_code"
        Me.loan_gl4_code.Frozen = True
        Me.loan_gl4_code.HeaderText = "Loan Account Code"
        Me.loan_gl4_code.MaxInputLength = 8
        Me.loan_gl4_code.Name = "loan_gl4_code"
        Me.loan_gl4_code.Width = 120
        '
        'loan_short_name
        '
        Me.loan_short_name.DataPropertyName = "loan_short_name"
        Me.loan_short_name.Frozen = True
        Me.loan_short_name.HeaderText = "Loan Account Short Name"
        Me.loan_short_name.MaxInputLength = 15
        Me.loan_short_name.Name = "loan_short_name"
        Me.loan_short_name.Width = 140
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ProvSubjectNo"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Provider Subject No. *"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 120
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "idinstallmentcontracttype"
        Me.DataGridViewTextBoxColumn9.DataSource = Me.CIInstConTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn9.DisplayMember = "desc_instcontype"
        Me.DataGridViewTextBoxColumn9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn9.HeaderText = "Contract Type *"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn9.ValueMember = "idinstallmentcontracttype"
        Me.DataGridViewTextBoxColumn9.Width = 140
        '
        'CIInstConTypeLookupBindingSource
        '
        Me.CIInstConTypeLookupBindingSource.DataMember = "lanlafen_ci_installmentcontracttype"
        Me.CIInstConTypeLookupBindingSource.DataSource = Me.CIInstConTypeLookupDataSet
        '
        'CIInstConTypeLookupDataSet
        '
        Me.CIInstConTypeLookupDataSet.DataSetName = "CIInstConTypeLookupDataSet"
        Me.CIInstConTypeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ProvContractNo"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Provider Contract No. *"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 120
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ContractRefDate"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Contract Ref. Date *"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "RecordType"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Record Type *"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ProviderCode"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Provider Code *"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "BranchCode"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Branch Code"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "idcirole"
        Me.DataGridViewTextBoxColumn7.DataSource = Me.CIRoleLookupBindingSource
        Me.DataGridViewTextBoxColumn7.DisplayMember = "desc_cirole"
        Me.DataGridViewTextBoxColumn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn7.HeaderText = "Subject Role *"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn7.ValueMember = "idcirole"
        Me.DataGridViewTextBoxColumn7.Width = 120
        '
        'CIRoleLookupBindingSource
        '
        Me.CIRoleLookupBindingSource.DataMember = "lanlafen_ci_role"
        Me.CIRoleLookupBindingSource.DataSource = Me.CIRoleLookupDataSet
        '
        'CIRoleLookupDataSet
        '
        Me.CIRoleLookupDataSet.DataSetName = "CIRoleLookupDataSet"
        Me.CIRoleLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "idcontractphase"
        Me.DataGridViewTextBoxColumn10.DataSource = Me.CIContractPhaseLookupBindingSource
        Me.DataGridViewTextBoxColumn10.DisplayMember = "desc_contractphase"
        Me.DataGridViewTextBoxColumn10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn10.HeaderText = "Contract Phase *"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn10.ValueMember = "idcontractphase"
        Me.DataGridViewTextBoxColumn10.Width = 140
        '
        'CIContractPhaseLookupBindingSource
        '
        Me.CIContractPhaseLookupBindingSource.DataMember = "lanlafen_ci_contractphase"
        Me.CIContractPhaseLookupBindingSource.DataSource = Me.CIContractPhaseLookupDataSet
        '
        'CIContractPhaseLookupDataSet
        '
        Me.CIContractPhaseLookupDataSet.DataSetName = "CIContractPhaseLookupDataSet"
        Me.CIContractPhaseLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "idcicontractstatus"
        Me.DataGridViewTextBoxColumn11.DataSource = Me.CIContractStatusLookupBindingSource
        Me.DataGridViewTextBoxColumn11.DisplayMember = "desc_cicontractstatus"
        Me.DataGridViewTextBoxColumn11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn11.HeaderText = "Contract Status"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn11.ValueMember = "idcicontractstatus"
        Me.DataGridViewTextBoxColumn11.Width = 250
        '
        'CIContractStatusLookupBindingSource
        '
        Me.CIContractStatusLookupBindingSource.DataMember = "lanlafen_ci_contractstatus"
        Me.CIContractStatusLookupBindingSource.DataSource = Me.CIContractStatusLookupDataSet
        '
        'CIContractStatusLookupDataSet
        '
        Me.CIContractStatusLookupDataSet.DataSetName = "CIContractStatusLookupDataSet"
        Me.CIContractStatusLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "idcurrency"
        Me.DataGridViewTextBoxColumn12.DataSource = Me.CurrencyLookupBindingSource
        Me.DataGridViewTextBoxColumn12.DisplayMember = "desc_currency"
        Me.DataGridViewTextBoxColumn12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn12.HeaderText = "Currency *"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn12.ValueMember = "idcurrency"
        Me.DataGridViewTextBoxColumn12.Width = 150
        '
        'CurrencyLookupBindingSource
        '
        Me.CurrencyLookupBindingSource.DataMember = "lanlafen_id_currency"
        Me.CurrencyLookupBindingSource.DataSource = Me.CurrencyLookupDataSet
        '
        'CurrencyLookupDataSet
        '
        Me.CurrencyLookupDataSet.DataSetName = "CurrencyLookupDataSet"
        Me.CurrencyLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "idorigcurrency"
        Me.DataGridViewTextBoxColumn13.DataSource = Me.CurrencyLookupBindingSource
        Me.DataGridViewTextBoxColumn13.DisplayMember = "desc_currency"
        Me.DataGridViewTextBoxColumn13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn13.HeaderText = "Original Currency *"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn13.ValueMember = "idcurrency"
        Me.DataGridViewTextBoxColumn13.Width = 150
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ContractStartDate"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Contract Start Date"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ContractRequestDate"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Contract Request Date"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 140
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ContractEndPlannedDate"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Contract End Planned Date"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 150
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ContractEndActualDate"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Contract End Actual Date"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 140
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "LastPaymentDate"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Last Payment Date"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 130
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "idcireorgcredit"
        Me.DataGridViewTextBoxColumn19.DataSource = Me.CIReorgCreditLookupBindingSource
        Me.DataGridViewTextBoxColumn19.DisplayMember = "desc_cireorgcredit"
        Me.DataGridViewTextBoxColumn19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn19.HeaderText = "Reorganized Credit Code"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn19.ValueMember = "idcireorgcredit"
        Me.DataGridViewTextBoxColumn19.Width = 250
        '
        'CIReorgCreditLookupBindingSource
        '
        Me.CIReorgCreditLookupBindingSource.DataMember = "lanlafen_ci_reorgcredit"
        Me.CIReorgCreditLookupBindingSource.DataSource = Me.CIReorgCreditLookupDataSet
        '
        'CIReorgCreditLookupDataSet
        '
        Me.CIReorgCreditLookupDataSet.DataSetName = "CIReorgCreditLookupDataSet"
        Me.CIReorgCreditLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "idyesnoBoardResFlag"
        Me.DataGridViewTextBoxColumn20.DataSource = Me.YesNoLookupBindingSource
        Me.DataGridViewTextBoxColumn20.DisplayMember = "desc_yesno"
        Me.DataGridViewTextBoxColumn20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn20.HeaderText = "With Board Resolution"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn20.ValueMember = "idyesno"
        '
        'YesNoLookupBindingSource
        '
        Me.YesNoLookupBindingSource.DataMember = "lanlafen_id_yesno"
        Me.YesNoLookupBindingSource.DataSource = Me.YesNoLookupDataSet
        '
        'YesNoLookupDataSet
        '
        Me.YesNoLookupDataSet.DataSetName = "YesNoLookupDataSet"
        Me.YesNoLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "FinancedAmount"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn21.HeaderText = "Financed Amount *"
        Me.DataGridViewTextBoxColumn21.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 150
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "InstallmentsNumber"
        DataGridViewCellStyle32.Format = "N0"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn22.HeaderText = "Installments Number *"
        Me.DataGridViewTextBoxColumn22.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 80
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "idtxntype"
        Me.DataGridViewTextBoxColumn23.DataSource = Me.CITransTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn23.DisplayMember = "desc_txntype"
        Me.DataGridViewTextBoxColumn23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn23.HeaderText = "Transaction Type / Sub-facility *"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn23.ValueMember = "idtxntype"
        Me.DataGridViewTextBoxColumn23.Width = 300
        '
        'CITransTypeLookupBindingSource
        '
        Me.CITransTypeLookupBindingSource.DataMember = "lanlafen_ci_transactiontype"
        Me.CITransTypeLookupBindingSource.DataSource = Me.CITransTypeLookupDataSet
        '
        'CITransTypeLookupDataSet
        '
        Me.CITransTypeLookupDataSet.DataSetName = "CITransTypeLookupDataSet"
        Me.CITransTypeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "idcreditpurpose"
        Me.DataGridViewTextBoxColumn24.DataSource = Me.CreditPurposeLookupBindingSource
        Me.DataGridViewTextBoxColumn24.DisplayMember = "desc_creditpurpose"
        Me.DataGridViewTextBoxColumn24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn24.HeaderText = "Purpose of Credit"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn24.ValueMember = "idcreditpurpose"
        Me.DataGridViewTextBoxColumn24.Width = 300
        '
        'CreditPurposeLookupBindingSource
        '
        Me.CreditPurposeLookupBindingSource.DataMember = "lanlafen_cn_creditpurpose"
        Me.CreditPurposeLookupBindingSource.DataSource = Me.CNCreditPurposeLookupDataSet
        '
        'CNCreditPurposeLookupDataSet
        '
        Me.CNCreditPurposeLookupDataSet.DataSetName = "CNCreditPurposeLookupDataSet"
        Me.CNCreditPurposeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "idpaymentperiodicity"
        Me.DataGridViewTextBoxColumn25.DataSource = Me.CIPaymentPeriodLookupBindingSource
        Me.DataGridViewTextBoxColumn25.DisplayMember = "desc_paymentperiodicity"
        Me.DataGridViewTextBoxColumn25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn25.HeaderText = "Payment Periodicity *"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn25.ValueMember = "idpaymentperiodicity"
        Me.DataGridViewTextBoxColumn25.Width = 250
        '
        'CIPaymentPeriodLookupBindingSource
        '
        Me.CIPaymentPeriodLookupBindingSource.DataMember = "lanlafen_ci_paymentperiodicity"
        Me.CIPaymentPeriodLookupBindingSource.DataSource = Me.CIPaymentPeriodLookupDataSet
        '
        'CIPaymentPeriodLookupDataSet
        '
        Me.CIPaymentPeriodLookupDataSet.DataSetName = "CIPaymentPeriodLookupDataSet"
        Me.CIPaymentPeriodLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "idpaymentmethod"
        Me.DataGridViewTextBoxColumn26.DataSource = Me.PaymentMethodLookupBindingSource
        Me.DataGridViewTextBoxColumn26.DisplayMember = "desc_paymentmethod"
        Me.DataGridViewTextBoxColumn26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn26.HeaderText = "Payment Method"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn26.ValueMember = "idpaymentmethod"
        Me.DataGridViewTextBoxColumn26.Width = 250
        '
        'PaymentMethodLookupBindingSource
        '
        Me.PaymentMethodLookupBindingSource.DataMember = "lanlafen_ci_paymentmethod"
        Me.PaymentMethodLookupBindingSource.DataSource = Me.CIPaymentMethodLookupDataSet
        '
        'CIPaymentMethodLookupDataSet
        '
        Me.CIPaymentMethodLookupDataSet.DataSetName = "CIPaymentMethodLookupDataSet"
        Me.CIPaymentMethodLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "MonthlyPaymentAmount"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Monthly Payment Amount"
        Me.DataGridViewTextBoxColumn27.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 130
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "FirstPaymentDate"
        Me.DataGridViewTextBoxColumn28.HeaderText = "First Payment Date"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "LastPaymentAmount"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Last Payment Amount"
        Me.DataGridViewTextBoxColumn29.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 130
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "NextPaymentDate"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Next Payment Date"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "NextPaymentAmount"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Next Payment Amount"
        Me.DataGridViewTextBoxColumn31.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 130
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "OutstandingPaymentsNumber"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Outstanding Payments Number"
        Me.DataGridViewTextBoxColumn32.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "OutstandingBalance"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Outstanding Balance"
        Me.DataGridViewTextBoxColumn33.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 130
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "OverduePaymentsNumber"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Overdue Payments Number"
        Me.DataGridViewTextBoxColumn34.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "OverduePaymentsAmount"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Overdue Payments Amount"
        Me.DataGridViewTextBoxColumn35.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 130
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "idoverduedays"
        Me.DataGridViewTextBoxColumn36.DataSource = Me.OverdueDaysLookupBindingSource
        Me.DataGridViewTextBoxColumn36.DisplayMember = "desc_overduedays"
        Me.DataGridViewTextBoxColumn36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn36.HeaderText = "Overdue Days"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn36.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn36.ValueMember = "idoverduedays"
        Me.DataGridViewTextBoxColumn36.Width = 250
        '
        'OverdueDaysLookupBindingSource
        '
        Me.OverdueDaysLookupBindingSource.DataMember = "lanlafen_ci_overduedays"
        Me.OverdueDaysLookupBindingSource.DataSource = Me.CIOverdueDaysLookupDataSet
        '
        'CIOverdueDaysLookupDataSet
        '
        Me.CIOverdueDaysLookupDataSet.DataSetName = "CIOverdueDaysLookupDataSet"
        Me.CIOverdueDaysLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "idgoodtype"
        Me.DataGridViewTextBoxColumn37.DataSource = Me.GoodTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn37.DisplayMember = "desc_goodtype"
        Me.DataGridViewTextBoxColumn37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn37.HeaderText = "Good Type"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn37.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn37.ValueMember = "idgoodtype"
        Me.DataGridViewTextBoxColumn37.Width = 230
        '
        'GoodTypeLookupBindingSource
        '
        Me.GoodTypeLookupBindingSource.DataMember = "lanlafen_ci_goodtype"
        Me.GoodTypeLookupBindingSource.DataSource = Me.CIGoodTypeLookupDataSet
        '
        'CIGoodTypeLookupDataSet
        '
        Me.CIGoodTypeLookupDataSet.DataSetName = "CIGoodTypeLookupDataSet"
        Me.CIGoodTypeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "GoodValue"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Good Value"
        Me.DataGridViewTextBoxColumn38.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 130
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "idnewused"
        Me.DataGridViewTextBoxColumn39.DataSource = Me.NewUsedLookupBindingSource
        Me.DataGridViewTextBoxColumn39.DisplayMember = "desc_newused"
        Me.DataGridViewTextBoxColumn39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn39.HeaderText = "New/Used Code"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn39.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn39.ValueMember = "idnewused"
        '
        'NewUsedLookupBindingSource
        '
        Me.NewUsedLookupBindingSource.DataMember = "lanlafen_ci_newused"
        Me.NewUsedLookupBindingSource.DataSource = Me.CINewUsedLookupDataSet
        '
        'CINewUsedLookupDataSet
        '
        Me.CINewUsedLookupDataSet.DataSetName = "CINewUsedLookupDataSet"
        Me.CINewUsedLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "GoodBrand"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Good Brand"
        Me.DataGridViewTextBoxColumn40.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 250
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "ManufacturingDate"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Manufacturing Date"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "RegistrationNumber"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Registration Number"
        Me.DataGridViewTextBoxColumn42.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 160
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "GT1ProvGuaranteeNo"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Provider Guarantee No. G1"
        Me.DataGridViewTextBoxColumn43.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 150
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "GT1ProvSubjectNoGuarantor"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Provider Subject No. (Guarantor) G1"
        Me.DataGridViewTextBoxColumn44.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 150
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "GT1GuarantorName"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Guarantor Name G1"
        Me.DataGridViewTextBoxColumn45.MaxInputLength = 220
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 250
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "GT1GuaranteedAmount"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Guaranteed Amount G1"
        Me.DataGridViewTextBoxColumn46.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 130
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "GT1idcurrencyGuarantee"
        Me.DataGridViewTextBoxColumn47.DataSource = Me.CurrencyLookupBindingSource
        Me.DataGridViewTextBoxColumn47.DisplayMember = "desc_currency"
        Me.DataGridViewTextBoxColumn47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn47.HeaderText = "Currency G1"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn47.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn47.ValueMember = "idcurrency"
        Me.DataGridViewTextBoxColumn47.Width = 150
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "GT1ValidityStartDate"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Validity Start Date G1"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 120
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "GT1ValidityEndDate"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Validity End Date G1"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "GT1idguaranteestype"
        Me.DataGridViewTextBoxColumn50.DataSource = Me.GteeTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn50.DisplayMember = "desc_guarantees"
        Me.DataGridViewTextBoxColumn50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn50.HeaderText = "Guarantee Type G1"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn50.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn50.ValueMember = "idguarantees"
        Me.DataGridViewTextBoxColumn50.Width = 430
        '
        'GteeTypeLookupBindingSource
        '
        Me.GteeTypeLookupBindingSource.DataMember = "lanlafen_cn_guarantees"
        Me.GteeTypeLookupBindingSource.DataSource = Me.CNGteeTypeLookupDataSet
        '
        'CNGteeTypeLookupDataSet
        '
        Me.CNGteeTypeLookupDataSet.DataSetName = "CNGteeTypeLookupDataSet"
        Me.CNGteeTypeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "GT1AssetCode"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Asset Code G1"
        Me.DataGridViewTextBoxColumn51.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 150
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "GT1AssetDescription"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Asset Description G1"
        Me.DataGridViewTextBoxColumn52.MaxInputLength = 160
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Width = 250
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "GT1AssetLocation"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Asset Location G1"
        Me.DataGridViewTextBoxColumn53.MaxInputLength = 200
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Width = 250
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "GT1AssetAppraisedValue"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Asset Appraised Value G1"
        Me.DataGridViewTextBoxColumn54.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 130
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "GT1AssetRegistryExtLink"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Asset Registry External Link G1"
        Me.DataGridViewTextBoxColumn55.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 250
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "GT1idgteecustomertype"
        Me.DataGridViewTextBoxColumn56.DataSource = Me.GteeCustTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn56.DisplayMember = "desc_gteecustomertype"
        Me.DataGridViewTextBoxColumn56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn56.HeaderText = "Customer Type G1"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn56.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn56.ValueMember = "idgteecustomertype"
        '
        'GteeCustTypeLookupBindingSource
        '
        Me.GteeCustTypeLookupBindingSource.DataMember = "lanlafen_cn_guaranteecustomertype"
        Me.GteeCustTypeLookupBindingSource.DataSource = Me.CNGteeCustTypeLookupDataSet
        '
        'CNGteeCustTypeLookupDataSet
        '
        Me.CNGteeCustTypeLookupDataSet.DataSetName = "CNGteeCustTypeLookupDataSet"
        Me.CNGteeCustTypeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "GT2ProvGuaranteeNo"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Provider Guarantee No. G2"
        Me.DataGridViewTextBoxColumn57.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 150
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "GT2ProvSubjectNoGuarantor"
        Me.DataGridViewTextBoxColumn58.HeaderText = "Provider Subject No. (Guarantor) G2"
        Me.DataGridViewTextBoxColumn58.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Width = 150
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "GT2GuarantorName"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Guarantor Name G2"
        Me.DataGridViewTextBoxColumn59.MaxInputLength = 220
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 250
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "GT2GuaranteedAmount"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Guaranteed Amount G2"
        Me.DataGridViewTextBoxColumn60.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Width = 130
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "GT2idcurrencyGuarantee"
        Me.DataGridViewTextBoxColumn61.DataSource = Me.CurrencyLookupBindingSource
        Me.DataGridViewTextBoxColumn61.DisplayMember = "desc_currency"
        Me.DataGridViewTextBoxColumn61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn61.HeaderText = "Currency G2"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn61.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn61.ValueMember = "idcurrency"
        Me.DataGridViewTextBoxColumn61.Width = 150
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "GT2ValidityStartDate"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Validity Start Date G2"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Width = 120
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "GT2ValidityEndDate"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Validity End Date G2"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "GT2idguaranteestype"
        Me.DataGridViewTextBoxColumn64.DataSource = Me.GteeTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn64.DisplayMember = "desc_guarantees"
        Me.DataGridViewTextBoxColumn64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn64.HeaderText = "Guarantee Type G2"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn64.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn64.ValueMember = "idguarantees"
        Me.DataGridViewTextBoxColumn64.Width = 430
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "GT2AssetCode"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Asset Code G2"
        Me.DataGridViewTextBoxColumn65.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Width = 150
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "GT2AssetDescription"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Asset Description G2"
        Me.DataGridViewTextBoxColumn66.MaxInputLength = 160
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Width = 250
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "GT2AssetLocation"
        Me.DataGridViewTextBoxColumn67.HeaderText = "Asset Location G2"
        Me.DataGridViewTextBoxColumn67.MaxInputLength = 200
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.Width = 250
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "GT2AssetAppraisedValue"
        Me.DataGridViewTextBoxColumn68.HeaderText = "Asset Appraised Value G2"
        Me.DataGridViewTextBoxColumn68.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.Width = 130
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "GT2AssetRegistryExtLink"
        Me.DataGridViewTextBoxColumn69.HeaderText = "Asset Registry External Link G2"
        Me.DataGridViewTextBoxColumn69.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.Width = 250
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "GT2idgteecustomertype"
        Me.DataGridViewTextBoxColumn70.DataSource = Me.GteeCustTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn70.DisplayMember = "desc_gteecustomertype"
        Me.DataGridViewTextBoxColumn70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn70.HeaderText = "Customer Type G2"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn70.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn70.ValueMember = "idgteecustomertype"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "GT3ProvGuaranteeNo"
        Me.DataGridViewTextBoxColumn71.HeaderText = "Provider Guarantee No. G3"
        Me.DataGridViewTextBoxColumn71.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Width = 150
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "GT3ProvSubjectNoGuarantor"
        Me.DataGridViewTextBoxColumn72.HeaderText = "Provider Subject No. (Guarantor) G3"
        Me.DataGridViewTextBoxColumn72.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Width = 150
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "GT3GuarantorName"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Guarantor Name G3"
        Me.DataGridViewTextBoxColumn73.MaxInputLength = 220
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Width = 250
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "GT3GuaranteedAmount"
        Me.DataGridViewTextBoxColumn74.HeaderText = "Guaranteed Amount G3"
        Me.DataGridViewTextBoxColumn74.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Width = 130
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "GT3idcurrencyGuarantee"
        Me.DataGridViewTextBoxColumn75.DataSource = Me.CurrencyLookupBindingSource
        Me.DataGridViewTextBoxColumn75.DisplayMember = "desc_currency"
        Me.DataGridViewTextBoxColumn75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn75.HeaderText = "Currency G3"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn75.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn75.ValueMember = "idcurrency"
        Me.DataGridViewTextBoxColumn75.Width = 150
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "GT3ValidityStartDate"
        Me.DataGridViewTextBoxColumn76.HeaderText = "Validity Start Date G3"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.Width = 120
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "GT3ValidityEndDate"
        Me.DataGridViewTextBoxColumn77.HeaderText = "Validity End Date G3"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "GT3idguaranteestype"
        Me.DataGridViewTextBoxColumn78.DataSource = Me.GteeTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn78.DisplayMember = "desc_guarantees"
        Me.DataGridViewTextBoxColumn78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn78.HeaderText = "Guarantee Type G3"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn78.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn78.ValueMember = "idguarantees"
        Me.DataGridViewTextBoxColumn78.Width = 430
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "GT3AssetCode"
        Me.DataGridViewTextBoxColumn79.HeaderText = "Asset Code G3"
        Me.DataGridViewTextBoxColumn79.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.Width = 150
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "GT3AssetDescription"
        Me.DataGridViewTextBoxColumn80.HeaderText = "Asset Description G3"
        Me.DataGridViewTextBoxColumn80.MaxInputLength = 160
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.Width = 250
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "GT3AssetLocation"
        Me.DataGridViewTextBoxColumn81.HeaderText = "Asset Location G3"
        Me.DataGridViewTextBoxColumn81.MaxInputLength = 200
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.Width = 250
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "GT3AssetAppraisedValue"
        Me.DataGridViewTextBoxColumn82.HeaderText = "Asset Appraised Value G3"
        Me.DataGridViewTextBoxColumn82.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.Width = 130
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "GT3AssetRegistryExtLink"
        Me.DataGridViewTextBoxColumn83.HeaderText = "Asset Registry External Link G3"
        Me.DataGridViewTextBoxColumn83.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.Width = 250
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "GT3idgteecustomertype"
        Me.DataGridViewTextBoxColumn84.DataSource = Me.GteeCustTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn84.DisplayMember = "desc_gteecustomertype"
        Me.DataGridViewTextBoxColumn84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn84.HeaderText = "Customer Type G3"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn84.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn84.ValueMember = "idgteecustomertype"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "GT4ProvGuaranteeNo"
        Me.DataGridViewTextBoxColumn85.HeaderText = "Provider Guarantee No. G4"
        Me.DataGridViewTextBoxColumn85.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.Width = 150
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "GT4ProvSubjectNoGuarantor"
        Me.DataGridViewTextBoxColumn86.HeaderText = "Provider Subject No. (Guarantor) G4"
        Me.DataGridViewTextBoxColumn86.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.Width = 150
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "GT4GuarantorName"
        Me.DataGridViewTextBoxColumn87.HeaderText = "Guarantor Name G4"
        Me.DataGridViewTextBoxColumn87.MaxInputLength = 220
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.Width = 250
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "GT4GuaranteedAmount"
        Me.DataGridViewTextBoxColumn88.HeaderText = "Guaranteed Amount G4"
        Me.DataGridViewTextBoxColumn88.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.Width = 130
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "GT4idcurrencyGuarantee"
        Me.DataGridViewTextBoxColumn89.DataSource = Me.CurrencyLookupBindingSource
        Me.DataGridViewTextBoxColumn89.DisplayMember = "desc_currency"
        Me.DataGridViewTextBoxColumn89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn89.HeaderText = "Currency G4"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn89.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn89.ValueMember = "idcurrency"
        Me.DataGridViewTextBoxColumn89.Width = 150
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "GT4ValidityStartDate"
        Me.DataGridViewTextBoxColumn90.HeaderText = "Validity Start Date G4"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.Width = 120
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "GT4ValidityEndDate"
        Me.DataGridViewTextBoxColumn91.HeaderText = "Validity End Date G4"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "GT4idguaranteestype"
        Me.DataGridViewTextBoxColumn92.DataSource = Me.GteeTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn92.DisplayMember = "desc_guarantees"
        Me.DataGridViewTextBoxColumn92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn92.HeaderText = "Guarantee Type G4"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn92.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn92.ValueMember = "idguarantees"
        Me.DataGridViewTextBoxColumn92.Width = 430
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "GT4AssetCode"
        Me.DataGridViewTextBoxColumn93.HeaderText = "Asset Code G4"
        Me.DataGridViewTextBoxColumn93.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.Width = 150
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "GT4AssetDescription"
        Me.DataGridViewTextBoxColumn94.HeaderText = "Asset Description G4"
        Me.DataGridViewTextBoxColumn94.MaxInputLength = 160
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.Width = 250
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "GT4AssetLocation"
        Me.DataGridViewTextBoxColumn95.HeaderText = "Asset Location G4"
        Me.DataGridViewTextBoxColumn95.MaxInputLength = 200
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.Width = 250
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "GT4AssetAppraisedValue"
        Me.DataGridViewTextBoxColumn96.HeaderText = "Asset Appraised Value G4"
        Me.DataGridViewTextBoxColumn96.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.Width = 130
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "GT4AssetRegistryExtLink"
        Me.DataGridViewTextBoxColumn97.HeaderText = "Asset Registry External Link G4"
        Me.DataGridViewTextBoxColumn97.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.Width = 250
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "GT4idgteecustomertype"
        Me.DataGridViewTextBoxColumn98.DataSource = Me.GteeCustTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn98.DisplayMember = "desc_gteecustomertype"
        Me.DataGridViewTextBoxColumn98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn98.HeaderText = "Customer Type G4"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn98.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn98.ValueMember = "idgteecustomertype"
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "GT5ProvGuaranteeNo"
        Me.DataGridViewTextBoxColumn99.HeaderText = "Provider Guarantee No. G5"
        Me.DataGridViewTextBoxColumn99.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.Width = 150
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "GT5ProvSubjectNoGuarantor"
        Me.DataGridViewTextBoxColumn100.HeaderText = "Provider Subject No. (Guarantor) G5"
        Me.DataGridViewTextBoxColumn100.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.Width = 150
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "GT5GuarantorName"
        Me.DataGridViewTextBoxColumn101.HeaderText = "Guarantor Name G5"
        Me.DataGridViewTextBoxColumn101.MaxInputLength = 220
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.Width = 250
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "GT5GuaranteedAmount"
        Me.DataGridViewTextBoxColumn102.HeaderText = "Guaranteed Amount G5"
        Me.DataGridViewTextBoxColumn102.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.Width = 130
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "GT5idcurrencyGuarantee"
        Me.DataGridViewTextBoxColumn103.DataSource = Me.CurrencyLookupDataSet
        Me.DataGridViewTextBoxColumn103.DisplayMember = "lanlafen_id_currency.desc_currency"
        Me.DataGridViewTextBoxColumn103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn103.HeaderText = "Currency G5"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn103.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn103.ValueMember = "lanlafen_id_currency.idcurrency"
        Me.DataGridViewTextBoxColumn103.Width = 150
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "GT5ValidityStartDate"
        Me.DataGridViewTextBoxColumn104.HeaderText = "Validity Start Date G5"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.Width = 120
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "GT5ValidityEndDate"
        Me.DataGridViewTextBoxColumn105.HeaderText = "Validity End Date G5"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "GT5idguaranteestype"
        Me.DataGridViewTextBoxColumn106.DataSource = Me.GteeTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn106.DisplayMember = "desc_guarantees"
        Me.DataGridViewTextBoxColumn106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn106.HeaderText = "Guarantee Type G5"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn106.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn106.ValueMember = "idguarantees"
        Me.DataGridViewTextBoxColumn106.Width = 430
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "GT5AssetCode"
        Me.DataGridViewTextBoxColumn107.HeaderText = "Asset Code G5"
        Me.DataGridViewTextBoxColumn107.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.Width = 150
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "GT5AssetDescription"
        Me.DataGridViewTextBoxColumn108.HeaderText = "Asset Description G5"
        Me.DataGridViewTextBoxColumn108.MaxInputLength = 160
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.Width = 250
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "GT5AssetLocation"
        Me.DataGridViewTextBoxColumn109.HeaderText = "Asset Location G5"
        Me.DataGridViewTextBoxColumn109.MaxInputLength = 200
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.Width = 250
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "GT5AssetAppraisedValue"
        Me.DataGridViewTextBoxColumn110.HeaderText = "Asset Appraised Value G5"
        Me.DataGridViewTextBoxColumn110.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.Width = 130
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "GT5AssetRegistryExtLink"
        Me.DataGridViewTextBoxColumn111.HeaderText = "Asset Registry External Link G5"
        Me.DataGridViewTextBoxColumn111.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.Width = 250
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "GT5idgteecustomertype"
        Me.DataGridViewTextBoxColumn112.DataSource = Me.GteeCustTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn112.DisplayMember = "desc_gteecustomertype"
        Me.DataGridViewTextBoxColumn112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn112.HeaderText = "Customer Type G5"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn112.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn112.ValueMember = "idgteecustomertype"
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "GT6ProvGuaranteeNo"
        Me.DataGridViewTextBoxColumn113.HeaderText = "Provider Guarantee No. G6"
        Me.DataGridViewTextBoxColumn113.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.Width = 150
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "GT6ProvSubjectNoGuarantor"
        Me.DataGridViewTextBoxColumn114.HeaderText = "Provider Subject No. (Guarantor) G6"
        Me.DataGridViewTextBoxColumn114.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.Width = 150
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "GT6GuarantorName"
        Me.DataGridViewTextBoxColumn115.HeaderText = "Guarantor Name G6"
        Me.DataGridViewTextBoxColumn115.MaxInputLength = 220
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.Width = 250
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "GT6GuaranteedAmount"
        Me.DataGridViewTextBoxColumn116.HeaderText = "Guaranteed Amount G6"
        Me.DataGridViewTextBoxColumn116.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.Width = 130
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "GT6idcurrencyGuarantee"
        Me.DataGridViewTextBoxColumn117.DataSource = Me.CurrencyLookupBindingSource
        Me.DataGridViewTextBoxColumn117.DisplayMember = "desc_currency"
        Me.DataGridViewTextBoxColumn117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn117.HeaderText = "Currency G6"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn117.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn117.ValueMember = "idcurrency"
        Me.DataGridViewTextBoxColumn117.Width = 150
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "GT6ValidityStartDate"
        Me.DataGridViewTextBoxColumn118.HeaderText = "Validity Start Date G6"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.Width = 120
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "GT6ValidityEndDate"
        Me.DataGridViewTextBoxColumn119.HeaderText = "Validity End Date G6"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "GT6idguaranteestype"
        Me.DataGridViewTextBoxColumn120.DataSource = Me.GteeTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn120.DisplayMember = "desc_guarantees"
        Me.DataGridViewTextBoxColumn120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn120.HeaderText = "Guarantee Type G6"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        Me.DataGridViewTextBoxColumn120.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn120.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn120.ValueMember = "idguarantees"
        Me.DataGridViewTextBoxColumn120.Width = 430
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "GT6AssetCode"
        Me.DataGridViewTextBoxColumn121.HeaderText = "Asset Code G6"
        Me.DataGridViewTextBoxColumn121.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        Me.DataGridViewTextBoxColumn121.Width = 150
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "GT6AssetDescription"
        Me.DataGridViewTextBoxColumn122.HeaderText = "Asset Description G6"
        Me.DataGridViewTextBoxColumn122.MaxInputLength = 160
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        Me.DataGridViewTextBoxColumn122.Width = 250
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "GT6AssetLocation"
        Me.DataGridViewTextBoxColumn123.HeaderText = "Asset Location G6"
        Me.DataGridViewTextBoxColumn123.MaxInputLength = 200
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.Width = 250
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "GT6AssetAppraisedValue"
        Me.DataGridViewTextBoxColumn124.HeaderText = "Asset Appraised Value G6"
        Me.DataGridViewTextBoxColumn124.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        Me.DataGridViewTextBoxColumn124.Width = 130
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "GT6AssetRegistryExtLink"
        Me.DataGridViewTextBoxColumn125.HeaderText = "Asset Registry External Link G6"
        Me.DataGridViewTextBoxColumn125.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        Me.DataGridViewTextBoxColumn125.Width = 250
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "GT6idgteecustomertype"
        Me.DataGridViewTextBoxColumn126.DataSource = Me.GteeCustTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn126.DisplayMember = "desc_gteecustomertype"
        Me.DataGridViewTextBoxColumn126.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn126.HeaderText = "Customer Type G6"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        Me.DataGridViewTextBoxColumn126.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn126.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn126.ValueMember = "idgteecustomertype"
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "LS1ProvSubjectNoLink"
        Me.DataGridViewTextBoxColumn127.HeaderText = "Provider Subject No. (Linked Subject) LS1"
        Me.DataGridViewTextBoxColumn127.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        Me.DataGridViewTextBoxColumn127.Width = 150
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "LS1idciroleSubject"
        Me.DataGridViewTextBoxColumn128.DataSource = Me.CIRoleLookupBindingSource
        Me.DataGridViewTextBoxColumn128.DisplayMember = "desc_cirole"
        Me.DataGridViewTextBoxColumn128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn128.HeaderText = "Linked Subject Role LS1"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        Me.DataGridViewTextBoxColumn128.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn128.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn128.ValueMember = "idcirole"
        Me.DataGridViewTextBoxColumn128.Width = 120
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "LS1NameLinkSubject"
        Me.DataGridViewTextBoxColumn129.HeaderText = "Linked Subject Name LS1"
        Me.DataGridViewTextBoxColumn129.MaxInputLength = 220
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        Me.DataGridViewTextBoxColumn129.Width = 230
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "LS2ProvSubjectNoLink"
        Me.DataGridViewTextBoxColumn130.HeaderText = "Provider Subject No. LS2"
        Me.DataGridViewTextBoxColumn130.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        Me.DataGridViewTextBoxColumn130.Width = 150
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "LS2idciroleSubject"
        Me.DataGridViewTextBoxColumn131.DataSource = Me.CIRoleLookupBindingSource
        Me.DataGridViewTextBoxColumn131.DisplayMember = "desc_cirole"
        Me.DataGridViewTextBoxColumn131.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn131.HeaderText = "Linked Subject Role LS2"
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        Me.DataGridViewTextBoxColumn131.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn131.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn131.ValueMember = "idcirole"
        Me.DataGridViewTextBoxColumn131.Width = 120
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "LS2NameLinkSubject"
        Me.DataGridViewTextBoxColumn132.HeaderText = "Linked Subject Name LS2"
        Me.DataGridViewTextBoxColumn132.MaxInputLength = 220
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        Me.DataGridViewTextBoxColumn132.Width = 230
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "LS3ProvSubjectNoLink"
        Me.DataGridViewTextBoxColumn133.HeaderText = "Provider Subject No. LS3"
        Me.DataGridViewTextBoxColumn133.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        Me.DataGridViewTextBoxColumn133.Width = 150
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "LS3idciroleSubject"
        Me.DataGridViewTextBoxColumn134.DataSource = Me.CIRoleLookupBindingSource
        Me.DataGridViewTextBoxColumn134.DisplayMember = "desc_cirole"
        Me.DataGridViewTextBoxColumn134.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn134.HeaderText = "Linked Subject Role LS3"
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        Me.DataGridViewTextBoxColumn134.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn134.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn134.ValueMember = "idcirole"
        Me.DataGridViewTextBoxColumn134.Width = 120
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "LS3NameLinkSubject"
        Me.DataGridViewTextBoxColumn135.HeaderText = "Linked Subject Name LS3"
        Me.DataGridViewTextBoxColumn135.MaxInputLength = 220
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        Me.DataGridViewTextBoxColumn135.Width = 230
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "LS4ProvSubjectNoLink"
        Me.DataGridViewTextBoxColumn136.HeaderText = "Provider Subject No. LS4"
        Me.DataGridViewTextBoxColumn136.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        Me.DataGridViewTextBoxColumn136.Width = 150
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "LS4idciroleSubject"
        Me.DataGridViewTextBoxColumn137.DataSource = Me.CIRoleLookupBindingSource
        Me.DataGridViewTextBoxColumn137.DisplayMember = "desc_cirole"
        Me.DataGridViewTextBoxColumn137.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn137.HeaderText = "Linked Subject Role LS4"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        Me.DataGridViewTextBoxColumn137.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn137.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn137.ValueMember = "idcirole"
        Me.DataGridViewTextBoxColumn137.Width = 120
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "LS4NameLinkSubject"
        Me.DataGridViewTextBoxColumn138.HeaderText = "Linked Subject Name LS4"
        Me.DataGridViewTextBoxColumn138.MaxInputLength = 220
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        Me.DataGridViewTextBoxColumn138.Width = 230
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "LS5ProvSubjectNoLink"
        Me.DataGridViewTextBoxColumn139.HeaderText = "Provider Subject No. LS5"
        Me.DataGridViewTextBoxColumn139.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        Me.DataGridViewTextBoxColumn139.Width = 150
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "LS5idciroleSubject"
        Me.DataGridViewTextBoxColumn140.DataSource = Me.CIRoleLookupBindingSource
        Me.DataGridViewTextBoxColumn140.DisplayMember = "desc_cirole"
        Me.DataGridViewTextBoxColumn140.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn140.HeaderText = "Linked Subject Role LS5"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        Me.DataGridViewTextBoxColumn140.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn140.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn140.ValueMember = "idcirole"
        Me.DataGridViewTextBoxColumn140.Width = 120
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "LS5NameLinkSubject"
        Me.DataGridViewTextBoxColumn141.HeaderText = "Linked Subject Name LS5"
        Me.DataGridViewTextBoxColumn141.MaxInputLength = 220
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        Me.DataGridViewTextBoxColumn141.Width = 230
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "LS6ProvSubjectNoLink"
        Me.DataGridViewTextBoxColumn142.HeaderText = "Provider Subject No. LS6"
        Me.DataGridViewTextBoxColumn142.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        Me.DataGridViewTextBoxColumn142.Width = 150
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "LS6idciroleSubject"
        Me.DataGridViewTextBoxColumn143.DataSource = Me.CIRoleLookupBindingSource
        Me.DataGridViewTextBoxColumn143.DisplayMember = "desc_cirole"
        Me.DataGridViewTextBoxColumn143.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn143.HeaderText = "Linked Subject Role LS6"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        Me.DataGridViewTextBoxColumn143.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn143.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn143.ValueMember = "idcirole"
        Me.DataGridViewTextBoxColumn143.Width = 120
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "LS6NameLinkSubject"
        Me.DataGridViewTextBoxColumn144.HeaderText = "Linked Subject Name LS6"
        Me.DataGridViewTextBoxColumn144.MaxInputLength = 220
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        Me.DataGridViewTextBoxColumn144.Width = 230
        '
        'Lanlafen_inscontractBindingSource
        '
        Me.Lanlafen_inscontractBindingSource.DataMember = "lanlafen_inscontract"
        Me.Lanlafen_inscontractBindingSource.DataSource = Me.InsContractsDataSet
        '
        'InsContractsDataSet
        '
        Me.InsContractsDataSet.DataSetName = "InsContractsDataSet"
        Me.InsContractsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_inscontractBindingNavigator
        '
        Me.Lanlafen_inscontractBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Lanlafen_inscontractBindingNavigator.BindingSource = Me.Lanlafen_inscontractBindingSource
        Me.Lanlafen_inscontractBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Lanlafen_inscontractBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Lanlafen_inscontractBindingNavigator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lanlafen_inscontractBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DeleteAllToolStripButton, Me.Lanlafen_inscontractBindingNavigatorSaveItem, Me.CloseToolStripButton, Me.ToolStripSeparator6, Me.SelBranchToolStripButton, Me.ToolStripSeparator2, Me.SetBranchToolStripButton, Me.ToolStripSeparator3, Me.SetProvCodeToolStripButton, Me.ToolStripSeparator4, Me.FindTextToolStripTextBox, Me.FindToolStripButton, Me.ToolStripSeparator1, Me.ToolStripSeparator5, Me.FindContractNoToolStripButton, Me.ToolStripSeparator7, Me.UpdateLoansBalToolStripButton, Me.ToolStripSeparator8, Me.CancelToolStripButton})
        Me.Lanlafen_inscontractBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Lanlafen_inscontractBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Lanlafen_inscontractBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Lanlafen_inscontractBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Lanlafen_inscontractBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Lanlafen_inscontractBindingNavigator.Name = "Lanlafen_inscontractBindingNavigator"
        Me.Lanlafen_inscontractBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Lanlafen_inscontractBindingNavigator.Size = New System.Drawing.Size(1334, 41)
        Me.Lanlafen_inscontractBindingNavigator.TabIndex = 2
        Me.Lanlafen_inscontractBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(49, 38)
        Me.BindingNavigatorAddNewItem.Text = "&Add"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 38)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(60, 38)
        Me.BindingNavigatorDeleteItem.Text = "&Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 38)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 38)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 41)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 41)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 38)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 38)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 41)
        '
        'DeleteAllToolStripButton
        '
        Me.DeleteAllToolStripButton.Image = My.Resources.Resources.delete
        Me.DeleteAllToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteAllToolStripButton.Name = "DeleteAllToolStripButton"
        Me.DeleteAllToolStripButton.Size = New System.Drawing.Size(77, 38)
        Me.DeleteAllToolStripButton.Text = "Delete All"
        Me.DeleteAllToolStripButton.ToolTipText = "Delete All Records"
        '
        'Lanlafen_inscontractBindingNavigatorSaveItem
        '
        Me.Lanlafen_inscontractBindingNavigatorSaveItem.Image = CType(resources.GetObject("Lanlafen_inscontractBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Lanlafen_inscontractBindingNavigatorSaveItem.Name = "Lanlafen_inscontractBindingNavigatorSaveItem"
        Me.Lanlafen_inscontractBindingNavigatorSaveItem.Size = New System.Drawing.Size(51, 38)
        Me.Lanlafen_inscontractBindingNavigatorSaveItem.Text = "&Save"
        '
        'CloseToolStripButton
        '
        Me.CloseToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CloseToolStripButton.Image = My.Resources.Resources.application_go
        Me.CloseToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseToolStripButton.Name = "CloseToolStripButton"
        Me.CloseToolStripButton.Size = New System.Drawing.Size(56, 38)
        Me.CloseToolStripButton.Text = "&Close"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 41)
        '
        'SelBranchToolStripButton
        '
        Me.SelBranchToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.SelBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SelBranchToolStripButton.Image = CType(resources.GetObject("SelBranchToolStripButton.Image"), System.Drawing.Image)
        Me.SelBranchToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SelBranchToolStripButton.Name = "SelBranchToolStripButton"
        Me.SelBranchToolStripButton.Size = New System.Drawing.Size(82, 38)
        Me.SelBranchToolStripButton.Text = "Select &Branch"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 41)
        '
        'SetBranchToolStripButton
        '
        Me.SetBranchToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.SetBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SetBranchToolStripButton.Image = CType(resources.GetObject("SetBranchToolStripButton.Image"), System.Drawing.Image)
        Me.SetBranchToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SetBranchToolStripButton.Name = "SetBranchToolStripButton"
        Me.SetBranchToolStripButton.Size = New System.Drawing.Size(98, 38)
        Me.SetBranchToolStripButton.Text = "Set Branch Code"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 41)
        '
        'SetProvCodeToolStripButton
        '
        Me.SetProvCodeToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.SetProvCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SetProvCodeToolStripButton.Image = CType(resources.GetObject("SetProvCodeToolStripButton.Image"), System.Drawing.Image)
        Me.SetProvCodeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SetProvCodeToolStripButton.Name = "SetProvCodeToolStripButton"
        Me.SetProvCodeToolStripButton.Size = New System.Drawing.Size(105, 38)
        Me.SetProvCodeToolStripButton.Text = "Set Provider Code"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 41)
        '
        'FindTextToolStripTextBox
        '
        Me.FindTextToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FindTextToolStripTextBox.Name = "FindTextToolStripTextBox"
        Me.FindTextToolStripTextBox.Size = New System.Drawing.Size(100, 41)
        Me.FindTextToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        Me.FindTextToolStripTextBox.ToolTipText = "What to find?"
        '
        'FindToolStripButton
        '
        Me.FindToolStripButton.Image = My.Resources.Resources.magnifier
        Me.FindToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FindToolStripButton.Name = "FindToolStripButton"
        Me.FindToolStripButton.Size = New System.Drawing.Size(114, 38)
        Me.FindToolStripButton.Text = "&Find Subject No."
        Me.FindToolStripButton.ToolTipText = "Find Provider Subject No."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 41)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 41)
        '
        'FindContractNoToolStripButton
        '
        Me.FindContractNoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FindContractNoToolStripButton.Image = CType(resources.GetObject("FindContractNoToolStripButton.Image"), System.Drawing.Image)
        Me.FindContractNoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FindContractNoToolStripButton.Name = "FindContractNoToolStripButton"
        Me.FindContractNoToolStripButton.Size = New System.Drawing.Size(105, 38)
        Me.FindContractNoToolStripButton.Text = "Find Contract No."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 41)
        '
        'UpdateLoansBalToolStripButton
        '
        Me.UpdateLoansBalToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.UpdateLoansBalToolStripButton.Image = CType(resources.GetObject("UpdateLoansBalToolStripButton.Image"), System.Drawing.Image)
        Me.UpdateLoansBalToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UpdateLoansBalToolStripButton.Name = "UpdateLoansBalToolStripButton"
        Me.UpdateLoansBalToolStripButton.Size = New System.Drawing.Size(98, 38)
        Me.UpdateLoansBalToolStripButton.Text = "Update Balances"
        '
        'SelProviderCodeBindingSource
        '
        Me.SelProviderCodeBindingSource.DataMember = "lanlafen_settings"
        Me.SelProviderCodeBindingSource.DataSource = Me.Lanlafen_settings_pcDataSet
        '
        'Lanlafen_settings_pcDataSet
        '
        Me.Lanlafen_settings_pcDataSet.DataSetName = "lanlafen_settings_pcDataSet"
        Me.Lanlafen_settings_pcDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_settingsTableAdapter
        '
        Me.Lanlafen_settingsTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_inscontractTableAdapter
        '
        Me.Lanlafen_inscontractTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.lanlafen_inscontractTableAdapter = Me.Lanlafen_inscontractTableAdapter
        Me.TableAdapterManager.UpdateOrder = SelroZo.InsContractsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Lanlafen_ci_roleTableAdapter
        '
        Me.Lanlafen_ci_roleTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_ci_installmentcontracttypeTableAdapter
        '
        Me.Lanlafen_ci_installmentcontracttypeTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_ci_contractphaseTableAdapter
        '
        Me.Lanlafen_ci_contractphaseTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_ci_contractstatusTableAdapter
        '
        Me.Lanlafen_ci_contractstatusTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_currencyTableAdapter
        '
        Me.Lanlafen_id_currencyTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_ci_reorgcreditTableAdapter
        '
        Me.Lanlafen_ci_reorgcreditTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_yesnoTableAdapter
        '
        Me.Lanlafen_id_yesnoTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_ci_transactiontypeTableAdapter
        '
        Me.Lanlafen_ci_transactiontypeTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_cn_creditpurposeTableAdapter
        '
        Me.Lanlafen_cn_creditpurposeTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_ci_paymentperiodicityTableAdapter
        '
        Me.Lanlafen_ci_paymentperiodicityTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_ci_paymentmethodTableAdapter
        '
        Me.Lanlafen_ci_paymentmethodTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_ci_overduedaysTableAdapter
        '
        Me.Lanlafen_ci_overduedaysTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_ci_goodtypeTableAdapter
        '
        Me.Lanlafen_ci_goodtypeTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_ci_newusedTableAdapter
        '
        Me.Lanlafen_ci_newusedTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_cn_guaranteesTableAdapter
        '
        Me.Lanlafen_cn_guaranteesTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_cn_guaranteecustomertypeTableAdapter
        '
        Me.Lanlafen_cn_guaranteecustomertypeTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_headerTableAdapter
        '
        Me.Lanlafen_headerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.lanlafen_headerTableAdapter = Me.Lanlafen_headerTableAdapter
        Me.TableAdapterManager1.UpdateOrder = SelroZo.lanlafen_headerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 41)
        '
        'CancelToolStripButton
        '
        Me.CancelToolStripButton.Image = My.Resources.Resources._stop
        Me.CancelToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CancelToolStripButton.Name = "CancelToolStripButton"
        Me.CancelToolStripButton.Size = New System.Drawing.Size(63, 38)
        Me.CancelToolStripButton.Text = "Cancel"
        Me.CancelToolStripButton.Visible = False
        '
        'ContractsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1336, 391)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "ContractsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CI - Installment Contract"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Lanlafen_headerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_headerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.Lanlafen_inscontractDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIInstConTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIInstConTypeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIRoleLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIRoleLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIContractPhaseLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIContractPhaseLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIContractStatusLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIContractStatusLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIReorgCreditLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIReorgCreditLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YesNoLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YesNoLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CITransTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CITransTypeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreditPurposeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CNCreditPurposeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIPaymentPeriodLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIPaymentPeriodLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentMethodLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIPaymentMethodLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverdueDaysLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIOverdueDaysLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoodTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIGoodTypeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewUsedLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CINewUsedLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GteeTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CNGteeTypeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GteeCustTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CNGteeCustTypeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_inscontractBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsContractsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_inscontractBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Lanlafen_inscontractBindingNavigator.ResumeLayout(False)
        Me.Lanlafen_inscontractBindingNavigator.PerformLayout()
        CType(Me.SelProviderCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_settings_pcDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn127 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn128 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn129 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn130 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn131 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn132 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn133 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn134 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn135 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn136 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn137 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn138 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn139 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn140 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn141 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn142 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileReferenceDateLabel1 As System.Windows.Forms.Label
    Friend WithEvents DeleteAllToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FindToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FindContractNoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TableAdapterManager1 As SelroZo.lanlafen_headerDataSetTableAdapters.TableAdapterManager
End Class
