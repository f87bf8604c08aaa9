<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IndividualForm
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IndividualForm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.BranchCodeLabel = New System.Windows.Forms.Label
        Me.ProviderCodeLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Lanlafen_individualDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.WelnetoClientLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WelnetoClientLookupDataSet = New SelroZo.WelnetoClientLookupDataSet
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TitleLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TitleLookupDataSet = New SelroZo.TitleLookupDataSet
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.GenderLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GenderLookupDataSet = New SelroZo.GenderLookupDataSet
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CountryLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CountryLookupDataSet = New SelroZo.CountryLookupDataSet
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.YesNoLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YesNoLookupDataSet = New SelroZo.YesNoLookupDataSet
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CivilStatusLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CivilStatusLookupDataSet = New SelroZo.CivilStatusLookupDataSet
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.AddressTypeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AddressTypeLookupDataSet = New SelroZo.AddressTypeLookupDataSet
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.HOLTypeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HOLTypeLookupDataSet = New SelroZo.HOLTypeLookupDataSet
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.IdentTypeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdentTypeLookupDataSet = New SelroZo.IdentTypeLookupDataSet
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.IDTypeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDTypeLookupDataSet = New SelroZo.IDTypeLookupDataSet
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ContactTypeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactTypeLookupDataSet = New SelroZo.ContactTypeLookupDataSet
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.PSICLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PSICLookupDataSet = New SelroZo.PSICLookupDataSet
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.AnnualMonthlyLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AnnualMonthlyLookupDataSet = New SelroZo.AnnualMonthlyLookupDataSet
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CurrencyLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurrencyLookupDataSet = New SelroZo.CurrencyLookupDataSet
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.OccupStatusLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OccupStatusLookupDataSet = New SelroZo.OccupStatusLookupDataSet
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.PSOCLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PSOCLookupDataSet = New SelroZo.PSOCLookupDataSet
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Lanlafen_individualBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IndividualDataSet = New SelroZo.IndividualDataSet
        Me.Lanlafen_individualBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Lanlafen_individualBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.CloseToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SelBranchToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SetBranchToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SetProvCodeToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.FindTextToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.FindToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.FindSubjectNoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CisaididenttypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdentTypeLookupDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_id_titleTableAdapter = New SelroZo.TitleLookupDataSetTableAdapters.lanlafen_id_titleTableAdapter
        Me.GenderDataSet = New SelroZo.GenderDataSet
        Me.Lanlafen_id_genderTableAdapter = New SelroZo.GenderDataSetTableAdapters.lanlafen_id_genderTableAdapter
        Me.Lanlafen_id_genderTableAdapter1 = New SelroZo.GenderLookupDataSetTableAdapters.lanlafen_id_genderTableAdapter
        Me.Lanlafen_id_countryTableAdapter = New SelroZo.CountryLookupDataSetTableAdapters.lanlafen_id_countryTableAdapter
        Me.Lanlafen_id_yesnoTableAdapter = New SelroZo.YesNoLookupDataSetTableAdapters.lanlafen_id_yesnoTableAdapter
        Me.Lanlafen_id_civilstatusTableAdapter = New SelroZo.CivilStatusLookupDataSetTableAdapters.lanlafen_id_civilstatusTableAdapter
        Me.Lanlafen_id_addresstypeTableAdapter = New SelroZo.AddressTypeLookupDataSetTableAdapters.lanlafen_id_addresstypeTableAdapter
        Me.Lanlafen_id_holtypeTableAdapter = New SelroZo.HOLTypeLookupDataSetTableAdapters.lanlafen_id_holtypeTableAdapter
        Me.Lanlafen_id_identtypeTableAdapter = New SelroZo.IdentTypeLookupDataSetTableAdapters.lanlafen_id_identtypeTableAdapter
        Me.Lanlafen_id_idtypeTableAdapter = New SelroZo.IDTypeLookupDataSetTableAdapters.lanlafen_id_idtypeTableAdapter
        Me.Lanlafen_id_contacttypeTableAdapter = New SelroZo.ContactTypeLookupDataSetTableAdapters.lanlafen_id_contacttypeTableAdapter
        Me.Lanlafen_id_psicTableAdapter = New SelroZo.PSICLookupDataSetTableAdapters.lanlafen_id_psicTableAdapter
        Me.Lanlafen_id_annualmonthlyTableAdapter = New SelroZo.AnnualMonthlyLookupDataSetTableAdapters.lanlafen_id_annualmonthlyTableAdapter
        Me.Lanlafen_id_currencyTableAdapter = New SelroZo.CurrencyLookupDataSetTableAdapters.lanlafen_id_currencyTableAdapter
        Me.Lanlafen_id_occupstatusTableAdapter = New SelroZo.OccupStatusLookupDataSetTableAdapters.lanlafen_id_occupstatusTableAdapter
        Me.Lanlafen_id_psocTableAdapter = New SelroZo.PSOCLookupDataSetTableAdapters.lanlafen_id_psocTableAdapter
        Me.ClientTableAdapter = New SelroZo.WelnetoClientLookupDataSetTableAdapters.clientTableAdapter
        Me.BranchCodeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchCodeLookupDataSet = New SelroZo.BranchCodeLookupDataSet
        Me.Lanlafen_branch_codesTableAdapter = New SelroZo.BranchCodeLookupDataSetTableAdapters.lanlafen_branch_codesTableAdapter
        Me.Lanlafen_individualTableAdapter = New SelroZo.IndividualDataSetTableAdapters.lanlafen_individualTableAdapter
        Me.TableAdapterManager = New SelroZo.IndividualDataSetTableAdapters.TableAdapterManager
        Me.SelProviderCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_settings_pcDataSet = New SelroZo.lanlafen_settings_pcDataSet
        Me.Lanlafen_settingsTableAdapter = New SelroZo.lanlafen_settings_pcDataSetTableAdapters.lanlafen_settingsTableAdapter
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.Lanlafen_individualDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelnetoClientLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelnetoClientLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitleLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitleLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenderLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenderLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YesNoLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YesNoLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CivilStatusLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CivilStatusLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressTypeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HOLTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HOLTypeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdentTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdentTypeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDTypeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactTypeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSICLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSICLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnnualMonthlyLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnnualMonthlyLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OccupStatusLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OccupStatusLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSOCLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSOCLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_individualBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IndividualDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_individualBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Lanlafen_individualBindingNavigator.SuspendLayout()
        CType(Me.CisaididenttypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdentTypeLookupDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenderDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchCodeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchCodeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelProviderCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_settings_pcDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.SplitContainer1.Panel1.Controls.Add(Me.BranchCodeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ProviderCodeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1094, 460)
        Me.SplitContainer1.SplitterDistance = 51
        Me.SplitContainer1.TabIndex = 1
        '
        'BranchCodeLabel
        '
        Me.BranchCodeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BranchCodeLabel.AutoSize = True
        Me.BranchCodeLabel.Location = New System.Drawing.Point(894, 19)
        Me.BranchCodeLabel.Name = "BranchCodeLabel"
        Me.BranchCodeLabel.Size = New System.Drawing.Size(72, 13)
        Me.BranchCodeLabel.TabIndex = 2
        Me.BranchCodeLabel.Text = "Branch Code:"
        '
        'ProviderCodeLabel
        '
        Me.ProviderCodeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProviderCodeLabel.AutoSize = True
        Me.ProviderCodeLabel.Location = New System.Drawing.Point(720, 19)
        Me.ProviderCodeLabel.Name = "ProviderCodeLabel"
        Me.ProviderCodeLabel.Size = New System.Drawing.Size(77, 13)
        Me.ProviderCodeLabel.TabIndex = 1
        Me.ProviderCodeLabel.Text = "Provider Code:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ID -  Individuals"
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
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.Controls.Add(Me.Lanlafen_individualDataGridView)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Lanlafen_individualBindingNavigator)
        Me.SplitContainer2.Size = New System.Drawing.Size(1094, 405)
        Me.SplitContainer2.SplitterDistance = 358
        Me.SplitContainer2.TabIndex = 0
        '
        'Lanlafen_individualDataGridView
        '
        Me.Lanlafen_individualDataGridView.AllowUserToAddRows = False
        Me.Lanlafen_individualDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Lanlafen_individualDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Lanlafen_individualDataGridView.AutoGenerateColumns = False
        Me.Lanlafen_individualDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.Lanlafen_individualDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lanlafen_individualDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Lanlafen_individualDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Lanlafen_individualDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125})
        Me.Lanlafen_individualDataGridView.DataSource = Me.Lanlafen_individualBindingSource
        Me.Lanlafen_individualDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lanlafen_individualDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Lanlafen_individualDataGridView.MultiSelect = False
        Me.Lanlafen_individualDataGridView.Name = "Lanlafen_individualDataGridView"
        Me.Lanlafen_individualDataGridView.Size = New System.Drawing.Size(1092, 356)
        Me.Lanlafen_individualDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idindividual"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Record ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "idclient"
        Me.DataGridViewTextBoxColumn2.DataSource = Me.WelnetoClientLookupBindingSource
        Me.DataGridViewTextBoxColumn2.DisplayMember = "account_name"
        Me.DataGridViewTextBoxColumn2.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "WELNETO - Client Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn2.ValueMember = "idclient"
        Me.DataGridViewTextBoxColumn2.Width = 160
        '
        'WelnetoClientLookupBindingSource
        '
        Me.WelnetoClientLookupBindingSource.DataMember = "client"
        Me.WelnetoClientLookupBindingSource.DataSource = Me.WelnetoClientLookupDataSet
        '
        'WelnetoClientLookupDataSet
        '
        Me.WelnetoClientLookupDataSet.DataSetName = "WelnetoClientLookupDataSet"
        Me.WelnetoClientLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ProviderSubjectNo"
        Me.DataGridViewTextBoxColumn7.Frozen = True
        Me.DataGridViewTextBoxColumn7.HeaderText = "Provider Subject No. *"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 120
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "idtitle"
        Me.DataGridViewTextBoxColumn8.DataSource = Me.TitleLookupBindingSource
        Me.DataGridViewTextBoxColumn8.DisplayMember = "desc_title"
        Me.DataGridViewTextBoxColumn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn8.Frozen = True
        Me.DataGridViewTextBoxColumn8.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn8.ValueMember = "idtitle"
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'TitleLookupBindingSource
        '
        Me.TitleLookupBindingSource.DataMember = "lanlafen_id_title"
        Me.TitleLookupBindingSource.DataSource = Me.TitleLookupDataSet
        '
        'TitleLookupDataSet
        '
        Me.TitleLookupDataSet.DataSetName = "TitleLookupDataSet"
        Me.TitleLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "FirstName"
        Me.DataGridViewTextBoxColumn9.Frozen = True
        Me.DataGridViewTextBoxColumn9.HeaderText = "First Name *"
        Me.DataGridViewTextBoxColumn9.MaxInputLength = 70
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 120
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LastName"
        Me.DataGridViewTextBoxColumn10.Frozen = True
        Me.DataGridViewTextBoxColumn10.HeaderText = "Last Name *"
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 70
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 120
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "MiddleName"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Middle Name"
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 70
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 120
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "SuffixName"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Suffix Name"
        Me.DataGridViewTextBoxColumn12.MaxInputLength = 40
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "NickName"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Nick Name"
        Me.DataGridViewTextBoxColumn13.MaxInputLength = 40
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PreviousLastName"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Previous Last Name"
        Me.DataGridViewTextBoxColumn14.MaxInputLength = 70
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "RecordType"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Record Type"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ProviderCode"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Provider Code *"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "BranchCode"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Branch Code"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SubjectReferenceDate"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn6.HeaderText = "Subject Reference Date *"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "idgender"
        Me.DataGridViewTextBoxColumn15.DataSource = Me.GenderLookupBindingSource
        Me.DataGridViewTextBoxColumn15.DisplayMember = "desc_gender"
        Me.DataGridViewTextBoxColumn15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn15.HeaderText = "Gender *"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn15.ValueMember = "idgender"
        '
        'GenderLookupBindingSource
        '
        Me.GenderLookupBindingSource.DataMember = "lanlafen_id_gender"
        Me.GenderLookupBindingSource.DataSource = Me.GenderLookupDataSet
        '
        'GenderLookupDataSet
        '
        Me.GenderLookupDataSet.DataSetName = "GenderLookupDataSet"
        Me.GenderLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "DateOfBirth"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Date Of Birth *"
        Me.DataGridViewTextBoxColumn16.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 80
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "PlaceOfBirth"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Place Of Birth"
        Me.DataGridViewTextBoxColumn17.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 150
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "idcountryBirth"
        Me.DataGridViewTextBoxColumn18.DataSource = Me.CountryLookupBindingSource
        Me.DataGridViewTextBoxColumn18.DisplayMember = "desc_country"
        Me.DataGridViewTextBoxColumn18.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn18.HeaderText = "Country of Birth"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn18.ValueMember = "idcountry"
        Me.DataGridViewTextBoxColumn18.Width = 200
        '
        'CountryLookupBindingSource
        '
        Me.CountryLookupBindingSource.DataMember = "lanlafen_id_country"
        Me.CountryLookupBindingSource.DataSource = Me.CountryLookupDataSet
        '
        'CountryLookupDataSet
        '
        Me.CountryLookupDataSet.DataSetName = "CountryLookupDataSet"
        Me.CountryLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "idcountryNationality"
        Me.DataGridViewTextBoxColumn19.DataSource = Me.CountryLookupBindingSource
        Me.DataGridViewTextBoxColumn19.DisplayMember = "desc_country"
        Me.DataGridViewTextBoxColumn19.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn19.HeaderText = "Nationality"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn19.ValueMember = "idcountry"
        Me.DataGridViewTextBoxColumn19.Width = 200
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "idyesnoResident"
        Me.DataGridViewTextBoxColumn20.DataSource = Me.YesNoLookupBindingSource
        Me.DataGridViewTextBoxColumn20.DisplayMember = "desc_yesno"
        Me.DataGridViewTextBoxColumn20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn20.HeaderText = "Resident"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn20.ValueMember = "idyesno"
        Me.DataGridViewTextBoxColumn20.Width = 80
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
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "idcivilstatus"
        Me.DataGridViewTextBoxColumn21.DataSource = Me.CivilStatusLookupBindingSource
        Me.DataGridViewTextBoxColumn21.DisplayMember = "desc_civilstatus"
        Me.DataGridViewTextBoxColumn21.DropDownWidth = 120
        Me.DataGridViewTextBoxColumn21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn21.HeaderText = "Civil Status"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn21.ValueMember = "idcivilstatus"
        Me.DataGridViewTextBoxColumn21.Width = 120
        '
        'CivilStatusLookupBindingSource
        '
        Me.CivilStatusLookupBindingSource.DataMember = "lanlafen_id_civilstatus"
        Me.CivilStatusLookupBindingSource.DataSource = Me.CivilStatusLookupDataSet
        '
        'CivilStatusLookupDataSet
        '
        Me.CivilStatusLookupDataSet.DataSetName = "CivilStatusLookupDataSet"
        Me.CivilStatusLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "NumDependants"
        DataGridViewCellStyle5.Format = "N0"
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn22.HeaderText = "Number of Dependants"
        Me.DataGridViewTextBoxColumn22.MaxInputLength = 2
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 80
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "NumCarsOwned"
        DataGridViewCellStyle6.Format = "N0"
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn23.HeaderText = "Number of Cars Owned"
        Me.DataGridViewTextBoxColumn23.MaxInputLength = 3
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 70
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "SpouseFirstName"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Spouse First Name"
        Me.DataGridViewTextBoxColumn24.MaxInputLength = 70
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 120
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "SpouseLastName"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Spouse Last Name"
        Me.DataGridViewTextBoxColumn25.MaxInputLength = 70
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 120
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "SpouseMiddleName"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Spouse Middle Name"
        Me.DataGridViewTextBoxColumn26.MaxInputLength = 70
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 120
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "MothersMaidenFirstName"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Mothers Maiden First Name"
        Me.DataGridViewTextBoxColumn27.MaxInputLength = 70
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 120
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "MothersMaidenLastName"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Mothers Maiden Last Name"
        Me.DataGridViewTextBoxColumn28.MaxInputLength = 70
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 120
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "MothersMaidenMiddleName"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Mothers Maiden Middle Name"
        Me.DataGridViewTextBoxColumn29.MaxInputLength = 70
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 120
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "FatherFirstName"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Father First Name"
        Me.DataGridViewTextBoxColumn30.MaxInputLength = 70
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 120
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "FatherLastName"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Father Last Name"
        Me.DataGridViewTextBoxColumn31.MaxInputLength = 70
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 120
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "FatherMiddleName"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Father Middle Name"
        Me.DataGridViewTextBoxColumn32.MaxInputLength = 70
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 120
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "FatherSuffixName"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Father Suffix Name"
        Me.DataGridViewTextBoxColumn33.MaxInputLength = 40
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 70
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "idaddress1type"
        Me.DataGridViewTextBoxColumn34.DataSource = Me.AddressTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn34.DisplayMember = "desc_addresstype"
        Me.DataGridViewTextBoxColumn34.DropDownWidth = 250
        Me.DataGridViewTextBoxColumn34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn34.HeaderText = "Address Type *"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn34.ValueMember = "idaddresstype"
        Me.DataGridViewTextBoxColumn34.Width = 250
        '
        'AddressTypeLookupBindingSource
        '
        Me.AddressTypeLookupBindingSource.DataMember = "lanlafen_id_addresstype"
        Me.AddressTypeLookupBindingSource.DataSource = Me.AddressTypeLookupDataSet
        '
        'AddressTypeLookupDataSet
        '
        Me.AddressTypeLookupDataSet.DataSetName = "AddressTypeLookupDataSet"
        Me.AddressTypeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Address1FullAddress"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Address1 Full Address"
        Me.DataGridViewTextBoxColumn35.MaxInputLength = 400
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 200
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Address1StreetNo"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Address1 Street No."
        Me.DataGridViewTextBoxColumn36.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 200
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Address1PostalCode"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Address1 Postal Code"
        Me.DataGridViewTextBoxColumn37.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 70
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Address1Subdivision"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Address1 Subdivision"
        Me.DataGridViewTextBoxColumn38.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 150
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Address1Barangay"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Address1 Barangay"
        Me.DataGridViewTextBoxColumn39.MaxInputLength = 60
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 120
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Address1City"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Address1 City"
        Me.DataGridViewTextBoxColumn40.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 120
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Address1Province"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Address1 Province"
        Me.DataGridViewTextBoxColumn41.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 120
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "idcountryAddress1"
        Me.DataGridViewTextBoxColumn42.DataSource = Me.CountryLookupBindingSource
        Me.DataGridViewTextBoxColumn42.DisplayMember = "desc_country"
        Me.DataGridViewTextBoxColumn42.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn42.HeaderText = "Address1 Country"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn42.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn42.ValueMember = "idcountry"
        Me.DataGridViewTextBoxColumn42.Width = 200
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "idholtypeAddress1"
        Me.DataGridViewTextBoxColumn43.DataSource = Me.HOLTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn43.DisplayMember = "desc_holtype"
        Me.DataGridViewTextBoxColumn43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn43.HeaderText = "Address1 House Owned Leasee Type"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn43.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn43.ValueMember = "idholtype"
        Me.DataGridViewTextBoxColumn43.Width = 120
        '
        'HOLTypeLookupBindingSource
        '
        Me.HOLTypeLookupBindingSource.DataMember = "lanlafen_id_holtype"
        Me.HOLTypeLookupBindingSource.DataSource = Me.HOLTypeLookupDataSet
        '
        'HOLTypeLookupDataSet
        '
        Me.HOLTypeLookupDataSet.DataSetName = "HOLTypeLookupDataSet"
        Me.HOLTypeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Address1OccupiedSince"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Address1 Occupied Since"
        Me.DataGridViewTextBoxColumn44.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 80
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "idaddress2type"
        Me.DataGridViewTextBoxColumn45.DataSource = Me.AddressTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn45.DisplayMember = "desc_addresstype"
        Me.DataGridViewTextBoxColumn45.DropDownWidth = 250
        Me.DataGridViewTextBoxColumn45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn45.HeaderText = "Address2 Type"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn45.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn45.ValueMember = "idaddresstype"
        Me.DataGridViewTextBoxColumn45.Width = 250
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Address2FullAddress"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Address2 Full Address"
        Me.DataGridViewTextBoxColumn46.MaxInputLength = 400
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 250
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Address2StreetNo"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Address2 Street No."
        Me.DataGridViewTextBoxColumn47.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 200
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Address2PostalCode"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Address2 Postal Code"
        Me.DataGridViewTextBoxColumn48.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 70
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "Address2Subdivision"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Address2 Subdivision"
        Me.DataGridViewTextBoxColumn49.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 150
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Address2Barangay"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Address2 Barangay"
        Me.DataGridViewTextBoxColumn50.MaxInputLength = 60
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Address2City"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Address2 City"
        Me.DataGridViewTextBoxColumn51.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Address2Province"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Address2 Province"
        Me.DataGridViewTextBoxColumn52.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "idcountryAddress2"
        Me.DataGridViewTextBoxColumn53.DataSource = Me.CountryLookupBindingSource
        Me.DataGridViewTextBoxColumn53.DisplayMember = "desc_country"
        Me.DataGridViewTextBoxColumn53.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn53.HeaderText = "Address2 Country"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn53.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn53.ValueMember = "idcountry"
        Me.DataGridViewTextBoxColumn53.Width = 200
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "idholtypeAddress2"
        Me.DataGridViewTextBoxColumn54.DataSource = Me.HOLTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn54.DisplayMember = "desc_holtype"
        Me.DataGridViewTextBoxColumn54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn54.HeaderText = "Address2 House Owned Leasee Type"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn54.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn54.ValueMember = "idholtype"
        Me.DataGridViewTextBoxColumn54.Width = 150
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "Address2OccupiedSince"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Address2 Occupied Since"
        Me.DataGridViewTextBoxColumn55.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 80
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "idIdent1Type1"
        Me.DataGridViewTextBoxColumn56.DataSource = Me.IdentTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn56.DisplayMember = "desc_idtype"
        Me.DataGridViewTextBoxColumn56.DropDownWidth = 150
        Me.DataGridViewTextBoxColumn56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn56.HeaderText = "Identification1 Type"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn56.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn56.ValueMember = "ididenttype"
        Me.DataGridViewTextBoxColumn56.Width = 150
        '
        'IdentTypeLookupBindingSource
        '
        Me.IdentTypeLookupBindingSource.DataMember = "lanlafen_id_identtype"
        Me.IdentTypeLookupBindingSource.DataSource = Me.IdentTypeLookupDataSet
        '
        'IdentTypeLookupDataSet
        '
        Me.IdentTypeLookupDataSet.DataSetName = "IdentTypeLookupDataSet"
        Me.IdentTypeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "Ident1Number"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Identification1 Number"
        Me.DataGridViewTextBoxColumn57.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 150
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "idIdentType2"
        Me.DataGridViewTextBoxColumn58.DataSource = Me.IdentTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn58.DisplayMember = "desc_idtype"
        Me.DataGridViewTextBoxColumn58.DropDownWidth = 150
        Me.DataGridViewTextBoxColumn58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn58.HeaderText = "Identification2 Type"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn58.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn58.ValueMember = "ididenttype"
        Me.DataGridViewTextBoxColumn58.Width = 150
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Ident2Number"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Identification2 Number"
        Me.DataGridViewTextBoxColumn59.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 150
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "idIdentType3"
        Me.DataGridViewTextBoxColumn60.DataSource = Me.IdentTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn60.DisplayMember = "desc_idtype"
        Me.DataGridViewTextBoxColumn60.DropDownWidth = 150
        Me.DataGridViewTextBoxColumn60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn60.HeaderText = "Identification3 Type"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn60.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn60.ValueMember = "ididenttype"
        Me.DataGridViewTextBoxColumn60.Width = 150
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "Ident3Number"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Identification3 Number"
        Me.DataGridViewTextBoxColumn61.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Width = 150
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "idIdType1"
        Me.DataGridViewTextBoxColumn62.DataSource = Me.IDTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn62.DisplayMember = "desc_idcardtype"
        Me.DataGridViewTextBoxColumn62.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn62.HeaderText = "ID1 Type"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn62.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn62.ValueMember = "ididtype"
        Me.DataGridViewTextBoxColumn62.Width = 200
        '
        'IDTypeLookupBindingSource
        '
        Me.IDTypeLookupBindingSource.DataMember = "lanlafen_id_idtype"
        Me.IDTypeLookupBindingSource.DataSource = Me.IDTypeLookupDataSet
        '
        'IDTypeLookupDataSet
        '
        Me.IDTypeLookupDataSet.DataSetName = "IDTypeLookupDataSet"
        Me.IDTypeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "ID1Number"
        Me.DataGridViewTextBoxColumn63.HeaderText = "ID1 Number"
        Me.DataGridViewTextBoxColumn63.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Width = 150
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "ID1IssueDate"
        Me.DataGridViewTextBoxColumn64.HeaderText = "ID1 Issue Date"
        Me.DataGridViewTextBoxColumn64.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Width = 80
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "idcountryID1Issue"
        Me.DataGridViewTextBoxColumn65.DataSource = Me.CountryLookupBindingSource
        Me.DataGridViewTextBoxColumn65.DisplayMember = "desc_country"
        Me.DataGridViewTextBoxColumn65.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn65.HeaderText = "ID1 Issue Country"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn65.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn65.ValueMember = "idcountry"
        Me.DataGridViewTextBoxColumn65.Width = 200
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "ID1ExpDate"
        Me.DataGridViewTextBoxColumn66.HeaderText = "ID1 Expiry Date"
        Me.DataGridViewTextBoxColumn66.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Width = 80
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "ID1IssuedBy"
        Me.DataGridViewTextBoxColumn67.HeaderText = "ID1Issued By"
        Me.DataGridViewTextBoxColumn67.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.Width = 200
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "idIdType2"
        Me.DataGridViewTextBoxColumn68.DataSource = Me.IDTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn68.DisplayMember = "desc_idcardtype"
        Me.DataGridViewTextBoxColumn68.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn68.HeaderText = "ID2 Type"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn68.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn68.ValueMember = "ididtype"
        Me.DataGridViewTextBoxColumn68.Width = 200
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "ID2Number"
        Me.DataGridViewTextBoxColumn69.HeaderText = "ID2 Number"
        Me.DataGridViewTextBoxColumn69.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.Width = 150
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "ID2IssueDate"
        Me.DataGridViewTextBoxColumn70.HeaderText = "ID2 Issue Date"
        Me.DataGridViewTextBoxColumn70.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.Width = 80
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "idcountryID2Issue"
        Me.DataGridViewTextBoxColumn71.DataSource = Me.CountryLookupBindingSource
        Me.DataGridViewTextBoxColumn71.DisplayMember = "desc_country"
        Me.DataGridViewTextBoxColumn71.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn71.HeaderText = "ID2 Issue Country"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn71.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn71.ValueMember = "idcountry"
        Me.DataGridViewTextBoxColumn71.Width = 200
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "ID2ExpDate"
        Me.DataGridViewTextBoxColumn72.HeaderText = "ID2 Expiry Date"
        Me.DataGridViewTextBoxColumn72.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Width = 80
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "ID2IssuedBy"
        Me.DataGridViewTextBoxColumn73.HeaderText = "ID2 Issued By"
        Me.DataGridViewTextBoxColumn73.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Width = 200
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "idIdType3"
        Me.DataGridViewTextBoxColumn74.DataSource = Me.IDTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn74.DisplayMember = "desc_idcardtype"
        Me.DataGridViewTextBoxColumn74.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn74.HeaderText = "ID3 Type"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn74.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn74.ValueMember = "ididtype"
        Me.DataGridViewTextBoxColumn74.Width = 200
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "ID3Number"
        Me.DataGridViewTextBoxColumn75.HeaderText = "ID3 Number"
        Me.DataGridViewTextBoxColumn75.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.Width = 150
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "ID3IssueDate"
        Me.DataGridViewTextBoxColumn76.HeaderText = "ID3 Issue Date"
        Me.DataGridViewTextBoxColumn76.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.Width = 80
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "idcountryID3Issue"
        Me.DataGridViewTextBoxColumn77.DataSource = Me.CountryLookupBindingSource
        Me.DataGridViewTextBoxColumn77.DisplayMember = "desc_country"
        Me.DataGridViewTextBoxColumn77.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn77.HeaderText = "ID3 Issue Country"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn77.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn77.ValueMember = "idcountry"
        Me.DataGridViewTextBoxColumn77.Width = 200
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "ID3ExpDate"
        Me.DataGridViewTextBoxColumn78.HeaderText = "ID3 Expiry Date"
        Me.DataGridViewTextBoxColumn78.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.Width = 80
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "ID3IssuedBy"
        Me.DataGridViewTextBoxColumn79.HeaderText = "ID3 Issued By"
        Me.DataGridViewTextBoxColumn79.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.Width = 200
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "idcontacttype1"
        Me.DataGridViewTextBoxColumn80.DataSource = Me.ContactTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn80.DisplayMember = "desc_contacttype"
        Me.DataGridViewTextBoxColumn80.DropDownWidth = 150
        Me.DataGridViewTextBoxColumn80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn80.HeaderText = "Contact1 Type"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn80.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn80.ValueMember = "idcontacttype"
        Me.DataGridViewTextBoxColumn80.Width = 150
        '
        'ContactTypeLookupBindingSource
        '
        Me.ContactTypeLookupBindingSource.DataMember = "lanlafen_id_contacttype"
        Me.ContactTypeLookupBindingSource.DataSource = Me.ContactTypeLookupDataSet
        '
        'ContactTypeLookupDataSet
        '
        Me.ContactTypeLookupDataSet.DataSetName = "ContactTypeLookupDataSet"
        Me.ContactTypeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "Contact1Value"
        Me.DataGridViewTextBoxColumn81.HeaderText = "Contact1 Value"
        Me.DataGridViewTextBoxColumn81.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.Width = 150
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "idcontacttype2"
        Me.DataGridViewTextBoxColumn82.DataSource = Me.ContactTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn82.DisplayMember = "desc_contacttype"
        Me.DataGridViewTextBoxColumn82.DropDownWidth = 150
        Me.DataGridViewTextBoxColumn82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn82.HeaderText = "Contact2 Type"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn82.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn82.ValueMember = "idcontacttype"
        Me.DataGridViewTextBoxColumn82.Width = 150
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "Contact2Value"
        Me.DataGridViewTextBoxColumn83.HeaderText = "Contact2 Value"
        Me.DataGridViewTextBoxColumn83.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.Width = 150
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "EmpCompanyName"
        Me.DataGridViewTextBoxColumn84.HeaderText = "Employer Company Name"
        Me.DataGridViewTextBoxColumn84.MaxInputLength = 120
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.Width = 200
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "EmployerTIN"
        Me.DataGridViewTextBoxColumn85.HeaderText = "Employer TIN"
        Me.DataGridViewTextBoxColumn85.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.Width = 150
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "EmpPhoneNo"
        Me.DataGridViewTextBoxColumn86.HeaderText = "Employer Phone No."
        Me.DataGridViewTextBoxColumn86.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.Width = 150
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "idpsicEmployer"
        Me.DataGridViewTextBoxColumn87.DataSource = Me.PSICLookupBindingSource
        Me.DataGridViewTextBoxColumn87.DisplayMember = "desc_psic"
        Me.DataGridViewTextBoxColumn87.DropDownWidth = 400
        Me.DataGridViewTextBoxColumn87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn87.HeaderText = "Employer Industry Code"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn87.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn87.ValueMember = "idpsic"
        Me.DataGridViewTextBoxColumn87.Width = 400
        '
        'PSICLookupBindingSource
        '
        Me.PSICLookupBindingSource.DataMember = "lanlafen_id_psic"
        Me.PSICLookupBindingSource.DataSource = Me.PSICLookupDataSet
        '
        'PSICLookupDataSet
        '
        Me.PSICLookupDataSet.DataSetName = "PSICLookupDataSet"
        Me.PSICLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "EmpGrossIncome"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn88.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn88.HeaderText = "Employer Gross Income"
        Me.DataGridViewTextBoxColumn88.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.ToolTipText = "Input Number with NO Comma or Decimal Point"
        Me.DataGridViewTextBoxColumn88.Width = 150
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "idannualmonthlyEmp"
        Me.DataGridViewTextBoxColumn89.DataSource = Me.AnnualMonthlyLookupBindingSource
        Me.DataGridViewTextBoxColumn89.DisplayMember = "desc_annualmonthly"
        Me.DataGridViewTextBoxColumn89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn89.HeaderText = "Employer Annual Monthly Indicator"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn89.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn89.ValueMember = "idannualmonthly"
        Me.DataGridViewTextBoxColumn89.Width = 120
        '
        'AnnualMonthlyLookupBindingSource
        '
        Me.AnnualMonthlyLookupBindingSource.DataMember = "lanlafen_id_annualmonthly"
        Me.AnnualMonthlyLookupBindingSource.DataSource = Me.AnnualMonthlyLookupDataSet
        '
        'AnnualMonthlyLookupDataSet
        '
        Me.AnnualMonthlyLookupDataSet.DataSetName = "AnnualMonthlyLookupDataSet"
        Me.AnnualMonthlyLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "idcurrencyEmp"
        Me.DataGridViewTextBoxColumn90.DataSource = Me.CurrencyLookupBindingSource
        Me.DataGridViewTextBoxColumn90.DisplayMember = "desc_currency"
        Me.DataGridViewTextBoxColumn90.DropDownWidth = 250
        Me.DataGridViewTextBoxColumn90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn90.HeaderText = "Employer Currency"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn90.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn90.ValueMember = "idcurrency"
        Me.DataGridViewTextBoxColumn90.Width = 250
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
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "idoccupstatusEmp"
        Me.DataGridViewTextBoxColumn91.DataSource = Me.OccupStatusLookupBindingSource
        Me.DataGridViewTextBoxColumn91.DisplayMember = "desc_occupstatus"
        Me.DataGridViewTextBoxColumn91.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn91.HeaderText = "Employment Occupation Status"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn91.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn91.ValueMember = "idoccupstatus"
        Me.DataGridViewTextBoxColumn91.Width = 200
        '
        'OccupStatusLookupBindingSource
        '
        Me.OccupStatusLookupBindingSource.DataMember = "lanlafen_id_occupstatus"
        Me.OccupStatusLookupBindingSource.DataSource = Me.OccupStatusLookupDataSet
        '
        'OccupStatusLookupDataSet
        '
        Me.OccupStatusLookupDataSet.DataSetName = "OccupStatusLookupDataSet"
        Me.OccupStatusLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "EmpDateHiredFrom"
        Me.DataGridViewTextBoxColumn92.HeaderText = "Employment Date Hired From"
        Me.DataGridViewTextBoxColumn92.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "EmpDateHiredTo"
        Me.DataGridViewTextBoxColumn93.HeaderText = "Employment Date Hired To"
        Me.DataGridViewTextBoxColumn93.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "idpsocEmpOccupType"
        Me.DataGridViewTextBoxColumn94.DataSource = Me.PSOCLookupBindingSource
        Me.DataGridViewTextBoxColumn94.DisplayMember = "desc_psoc"
        Me.DataGridViewTextBoxColumn94.DropDownWidth = 400
        Me.DataGridViewTextBoxColumn94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn94.HeaderText = "Employment Occupation Type"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn94.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn94.ValueMember = "idpsoc"
        Me.DataGridViewTextBoxColumn94.Width = 400
        '
        'PSOCLookupBindingSource
        '
        Me.PSOCLookupBindingSource.DataMember = "lanlafen_id_psoc"
        Me.PSOCLookupBindingSource.DataSource = Me.PSOCLookupDataSet
        '
        'PSOCLookupDataSet
        '
        Me.PSOCLookupDataSet.DataSetName = "PSOCLookupDataSet"
        Me.PSOCLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "SoleTraderName"
        Me.DataGridViewTextBoxColumn95.HeaderText = "Sole Trader Name"
        Me.DataGridViewTextBoxColumn95.MaxInputLength = 120
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.Width = 200
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "idaddresstypeSoleTrade1"
        Me.DataGridViewTextBoxColumn96.DataSource = Me.AddressTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn96.DisplayMember = "desc_addresstype"
        Me.DataGridViewTextBoxColumn96.DropDownWidth = 250
        Me.DataGridViewTextBoxColumn96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn96.HeaderText = "SoleTrade1 Address Type"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn96.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn96.ValueMember = "idaddresstype"
        Me.DataGridViewTextBoxColumn96.Width = 250
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "SoleTrader1FullAddress"
        Me.DataGridViewTextBoxColumn97.HeaderText = "SoleTrader1 Full Address"
        Me.DataGridViewTextBoxColumn97.MaxInputLength = 400
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.Width = 250
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "SoleTrader1StreetNo"
        Me.DataGridViewTextBoxColumn98.HeaderText = "SoleTrader1 Street No."
        Me.DataGridViewTextBoxColumn98.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.Width = 200
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "SoleTrader1PostalCode"
        Me.DataGridViewTextBoxColumn99.HeaderText = "SoleTrader1 Postal Code"
        Me.DataGridViewTextBoxColumn99.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "SoleTrader1Subdivision"
        Me.DataGridViewTextBoxColumn100.HeaderText = "SoleTrader1 Subdivision"
        Me.DataGridViewTextBoxColumn100.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.Width = 150
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "SoleTrader1Barangay"
        Me.DataGridViewTextBoxColumn101.HeaderText = "SoleTrader1 Barangay"
        Me.DataGridViewTextBoxColumn101.MaxInputLength = 60
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.Width = 150
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "SoleTrader1City"
        Me.DataGridViewTextBoxColumn102.HeaderText = "SoleTrader1 City"
        Me.DataGridViewTextBoxColumn102.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.Width = 150
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "SoleTrader1Province"
        Me.DataGridViewTextBoxColumn103.HeaderText = "SoleTrader1 Province"
        Me.DataGridViewTextBoxColumn103.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.Width = 150
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "idcountrySoleTraderr1"
        Me.DataGridViewTextBoxColumn104.DataSource = Me.CountryLookupBindingSource
        Me.DataGridViewTextBoxColumn104.DisplayMember = "desc_country"
        Me.DataGridViewTextBoxColumn104.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn104.HeaderText = "SoleTrader1 Country "
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn104.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn104.ValueMember = "idcountry"
        Me.DataGridViewTextBoxColumn104.Width = 200
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "idHOLTypeSoleTrader1"
        Me.DataGridViewTextBoxColumn105.DataSource = Me.HOLTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn105.DisplayMember = "desc_holtype"
        Me.DataGridViewTextBoxColumn105.DropDownWidth = 150
        Me.DataGridViewTextBoxColumn105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn105.HeaderText = "SoleTrader1 House Owned Leasee Type"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn105.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn105.ValueMember = "idholtype"
        Me.DataGridViewTextBoxColumn105.Width = 150
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "SoleTrader1OccupiedSince"
        Me.DataGridViewTextBoxColumn106.HeaderText = "SoleTrader1 Occupied Since"
        Me.DataGridViewTextBoxColumn106.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "idaddresstypeSoleTrader2"
        Me.DataGridViewTextBoxColumn107.DataSource = Me.AddressTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn107.DisplayMember = "desc_addresstype"
        Me.DataGridViewTextBoxColumn107.DropDownWidth = 250
        Me.DataGridViewTextBoxColumn107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn107.HeaderText = "SoleTrader2 Address Type"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn107.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn107.ValueMember = "idaddresstype"
        Me.DataGridViewTextBoxColumn107.Width = 250
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "SoleTrader2FullAddress"
        Me.DataGridViewTextBoxColumn108.HeaderText = "SoleTrader2 Full Address"
        Me.DataGridViewTextBoxColumn108.MaxInputLength = 400
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.Width = 250
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "SoleTrader2StreetNo"
        Me.DataGridViewTextBoxColumn109.HeaderText = "SoleTrader2 Street No."
        Me.DataGridViewTextBoxColumn109.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.Width = 200
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "SoleTrader2PostalCode"
        Me.DataGridViewTextBoxColumn110.HeaderText = "SoleTrader2 Postal Code"
        Me.DataGridViewTextBoxColumn110.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "SoleTrader2Subdivision"
        Me.DataGridViewTextBoxColumn111.HeaderText = "SoleTrader2 Subdivision"
        Me.DataGridViewTextBoxColumn111.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.Width = 150
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "SoleTrader2Barangay"
        Me.DataGridViewTextBoxColumn112.HeaderText = "SoleTrader2 Barangay"
        Me.DataGridViewTextBoxColumn112.MaxInputLength = 60
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.Width = 150
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "SoleTrader2City"
        Me.DataGridViewTextBoxColumn113.HeaderText = "SoleTrader2 City"
        Me.DataGridViewTextBoxColumn113.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.Width = 150
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "SoleTrader2Province"
        Me.DataGridViewTextBoxColumn114.HeaderText = "SoleTrader2 Province"
        Me.DataGridViewTextBoxColumn114.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.Width = 150
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "idcountrySoleTrader2"
        Me.DataGridViewTextBoxColumn115.DataSource = Me.CountryLookupBindingSource
        Me.DataGridViewTextBoxColumn115.DisplayMember = "desc_country"
        Me.DataGridViewTextBoxColumn115.DropDownWidth = 200
        Me.DataGridViewTextBoxColumn115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn115.HeaderText = "SoleTrader2 Country"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn115.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn115.ValueMember = "idcountry"
        Me.DataGridViewTextBoxColumn115.Width = 200
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "idHOLTypeSoleTrader2"
        Me.DataGridViewTextBoxColumn116.DataSource = Me.HOLTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn116.DisplayMember = "desc_holtype"
        Me.DataGridViewTextBoxColumn116.DropDownWidth = 150
        Me.DataGridViewTextBoxColumn116.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn116.HeaderText = "SoleTrader2 House Owned Leasee Type"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn116.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn116.ValueMember = "idholtype"
        Me.DataGridViewTextBoxColumn116.Width = 150
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "SoleTrader2OccupiedSince"
        Me.DataGridViewTextBoxColumn117.HeaderText = "SoleTrader2 Occupied Since"
        Me.DataGridViewTextBoxColumn117.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "ididenttypeSoleTrader1"
        Me.DataGridViewTextBoxColumn118.DataSource = Me.IdentTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn118.DisplayMember = "desc_idtype"
        Me.DataGridViewTextBoxColumn118.DropDownWidth = 180
        Me.DataGridViewTextBoxColumn118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn118.HeaderText = "SoleTrader1 Identification Type"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn118.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn118.ValueMember = "ididenttype"
        Me.DataGridViewTextBoxColumn118.Width = 180
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "SoleTrader1IdentNo"
        Me.DataGridViewTextBoxColumn119.HeaderText = "SoleTrader1 Identification No."
        Me.DataGridViewTextBoxColumn119.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        Me.DataGridViewTextBoxColumn119.Width = 150
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "ididenttypeSoleTrader2"
        Me.DataGridViewTextBoxColumn120.DataSource = Me.IdentTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn120.DisplayMember = "desc_idtype"
        Me.DataGridViewTextBoxColumn120.DropDownWidth = 180
        Me.DataGridViewTextBoxColumn120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn120.HeaderText = "SoleTrader2 Identification Type"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        Me.DataGridViewTextBoxColumn120.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn120.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn120.ValueMember = "ididenttype"
        Me.DataGridViewTextBoxColumn120.Width = 180
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "SoleTrader2IdentNo"
        Me.DataGridViewTextBoxColumn121.HeaderText = "SoleTrader2 Identification No."
        Me.DataGridViewTextBoxColumn121.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        Me.DataGridViewTextBoxColumn121.Width = 150
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "idcontracttypeSoleTrader1"
        Me.DataGridViewTextBoxColumn122.DataSource = Me.ContactTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn122.DisplayMember = "desc_contacttype"
        Me.DataGridViewTextBoxColumn122.DropDownWidth = 150
        Me.DataGridViewTextBoxColumn122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn122.HeaderText = "SoleTrader1 Contact Type"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        Me.DataGridViewTextBoxColumn122.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn122.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn122.ValueMember = "idcontacttype"
        Me.DataGridViewTextBoxColumn122.Width = 150
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "SoleTrader1ContactValue"
        Me.DataGridViewTextBoxColumn123.HeaderText = "SoleTrader1 Contact Value"
        Me.DataGridViewTextBoxColumn123.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.Width = 200
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "idcontacttypeSoleTrader2"
        Me.DataGridViewTextBoxColumn124.DataSource = Me.ContactTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn124.DisplayMember = "desc_contacttype"
        Me.DataGridViewTextBoxColumn124.DropDownWidth = 150
        Me.DataGridViewTextBoxColumn124.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn124.HeaderText = "SoleTrader2 Contact Type"
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        Me.DataGridViewTextBoxColumn124.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn124.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn124.ValueMember = "idcontacttype"
        Me.DataGridViewTextBoxColumn124.Width = 150
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "SoleTrader2ContactValue"
        Me.DataGridViewTextBoxColumn125.HeaderText = "SoleTrader2 Contact Value"
        Me.DataGridViewTextBoxColumn125.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        Me.DataGridViewTextBoxColumn125.Width = 200
        '
        'Lanlafen_individualBindingSource
        '
        Me.Lanlafen_individualBindingSource.DataMember = "lanlafen_individual"
        Me.Lanlafen_individualBindingSource.DataSource = Me.IndividualDataSet
        '
        'IndividualDataSet
        '
        Me.IndividualDataSet.DataSetName = "IndividualDataSet"
        Me.IndividualDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_individualBindingNavigator
        '
        Me.Lanlafen_individualBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Lanlafen_individualBindingNavigator.BindingSource = Me.Lanlafen_individualBindingSource
        Me.Lanlafen_individualBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Lanlafen_individualBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Lanlafen_individualBindingNavigator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lanlafen_individualBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DeleteAllToolStripButton, Me.Lanlafen_individualBindingNavigatorSaveItem, Me.CloseToolStripButton, Me.ToolStripSeparator1, Me.SelBranchToolStripButton, Me.ToolStripSeparator2, Me.SetBranchToolStripButton, Me.ToolStripSeparator3, Me.SetProvCodeToolStripButton, Me.ToolStripSeparator4, Me.FindTextToolStripTextBox, Me.FindToolStripButton, Me.ToolStripSeparator5, Me.FindSubjectNoToolStripButton})
        Me.Lanlafen_individualBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Lanlafen_individualBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Lanlafen_individualBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Lanlafen_individualBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Lanlafen_individualBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Lanlafen_individualBindingNavigator.Name = "Lanlafen_individualBindingNavigator"
        Me.Lanlafen_individualBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Lanlafen_individualBindingNavigator.Size = New System.Drawing.Size(1092, 41)
        Me.Lanlafen_individualBindingNavigator.TabIndex = 2
        Me.Lanlafen_individualBindingNavigator.Text = "BindingNavigator1"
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
        'Lanlafen_individualBindingNavigatorSaveItem
        '
        Me.Lanlafen_individualBindingNavigatorSaveItem.Image = CType(resources.GetObject("Lanlafen_individualBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Lanlafen_individualBindingNavigatorSaveItem.Name = "Lanlafen_individualBindingNavigatorSaveItem"
        Me.Lanlafen_individualBindingNavigatorSaveItem.Size = New System.Drawing.Size(51, 38)
        Me.Lanlafen_individualBindingNavigatorSaveItem.Text = "&Save"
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 41)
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
        Me.FindToolStripButton.Size = New System.Drawing.Size(104, 38)
        Me.FindToolStripButton.Text = "&Find Lastname"
        Me.FindToolStripButton.ToolTipText = "Find Last Name"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 41)
        '
        'FindSubjectNoToolStripButton
        '
        Me.FindSubjectNoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FindSubjectNoToolStripButton.Image = My.Resources.Resources.magnifier
        Me.FindSubjectNoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FindSubjectNoToolStripButton.Name = "FindSubjectNoToolStripButton"
        Me.FindSubjectNoToolStripButton.Size = New System.Drawing.Size(98, 19)
        Me.FindSubjectNoToolStripButton.Text = "Find Subject No."
        '
        'CisaididenttypeBindingSource
        '
        Me.CisaididenttypeBindingSource.DataMember = "lanlafen_id_identtype"
        Me.CisaididenttypeBindingSource.DataSource = Me.IdentTypeLookupDataSetBindingSource
        '
        'IdentTypeLookupDataSetBindingSource
        '
        Me.IdentTypeLookupDataSetBindingSource.DataSource = Me.IdentTypeLookupDataSet
        Me.IdentTypeLookupDataSetBindingSource.Position = 0
        '
        'Lanlafen_id_titleTableAdapter
        '
        Me.Lanlafen_id_titleTableAdapter.ClearBeforeFill = True
        '
        'GenderDataSet
        '
        Me.GenderDataSet.DataSetName = "GenderDataSet"
        Me.GenderDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_id_genderTableAdapter
        '
        Me.Lanlafen_id_genderTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_genderTableAdapter1
        '
        Me.Lanlafen_id_genderTableAdapter1.ClearBeforeFill = True
        '
        'Lanlafen_id_countryTableAdapter
        '
        Me.Lanlafen_id_countryTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_yesnoTableAdapter
        '
        Me.Lanlafen_id_yesnoTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_civilstatusTableAdapter
        '
        Me.Lanlafen_id_civilstatusTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_addresstypeTableAdapter
        '
        Me.Lanlafen_id_addresstypeTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_holtypeTableAdapter
        '
        Me.Lanlafen_id_holtypeTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_identtypeTableAdapter
        '
        Me.Lanlafen_id_identtypeTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_idtypeTableAdapter
        '
        Me.Lanlafen_id_idtypeTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_contacttypeTableAdapter
        '
        Me.Lanlafen_id_contacttypeTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_psicTableAdapter
        '
        Me.Lanlafen_id_psicTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_annualmonthlyTableAdapter
        '
        Me.Lanlafen_id_annualmonthlyTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_currencyTableAdapter
        '
        Me.Lanlafen_id_currencyTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_occupstatusTableAdapter
        '
        Me.Lanlafen_id_occupstatusTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_id_psocTableAdapter
        '
        Me.Lanlafen_id_psocTableAdapter.ClearBeforeFill = True
        '
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'BranchCodeLookupBindingSource
        '
        Me.BranchCodeLookupBindingSource.DataMember = "lanlafen_branch_codes"
        Me.BranchCodeLookupBindingSource.DataSource = Me.BranchCodeLookupDataSet
        '
        'BranchCodeLookupDataSet
        '
        Me.BranchCodeLookupDataSet.DataSetName = "BranchCodeLookupDataSet"
        Me.BranchCodeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_branch_codesTableAdapter
        '
        Me.Lanlafen_branch_codesTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_individualTableAdapter
        '
        Me.Lanlafen_individualTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.lanlafen_individualTableAdapter = Me.Lanlafen_individualTableAdapter
        Me.TableAdapterManager.UpdateOrder = SelroZo.IndividualDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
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
        'IndividualForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1094, 460)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "IndividualForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ID - Individual"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.Lanlafen_individualDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelnetoClientLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelnetoClientLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitleLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitleLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenderLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenderLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YesNoLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YesNoLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CivilStatusLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CivilStatusLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressTypeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HOLTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HOLTypeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdentTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdentTypeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDTypeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactTypeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSICLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSICLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnnualMonthlyLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnnualMonthlyLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OccupStatusLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OccupStatusLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSOCLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSOCLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_individualBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IndividualDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_individualBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Lanlafen_individualBindingNavigator.ResumeLayout(False)
        Me.Lanlafen_individualBindingNavigator.PerformLayout()
        CType(Me.CisaididenttypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdentTypeLookupDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenderDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchCodeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchCodeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelProviderCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_settings_pcDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
