Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportClientsExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportExcelLoansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IDIndividualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BDBusinessDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SLSubjectLinkToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CIInstallmentContractToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CNNonInstallmentContractToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CCCreditCardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NENegativeEventsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FooterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreditReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProviderCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BranchCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndividualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TitleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CountryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CivilStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IdentificationTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OccupationStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YesNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HouseOwnerLesseeTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IDCardTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddressTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnualMonthlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PSICToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PSOCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusinessDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YesNoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LegalFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirmSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddressTypeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstallmentContractToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RoleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContractStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReorganizedCreditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContractPhaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OverdueDaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewUsedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstallmentTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoodTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstallmentContractTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentMethodToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentPeriodicityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CNNonInstallmentContractToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuaranteeCustomerTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuaranteesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContractStatusToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreditPurposeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContractTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CCCreditCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContractStatusToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServicesUtilitiesContractStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContractTypeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CardPremiumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NENegativeEventsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EventStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubjectInfoTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SLSubjectLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyRoleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetupLANLAFENDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackupLANLAFENDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreLANLAFENDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.AppStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.AppProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.CopyrightToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.AppActivationToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportExcelClientsToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ImportExcelLoansToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditHeaderToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.EditIndividualToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.EditContractToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.NegaEventsToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.EditFooterToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewCreditReportToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.GenLANLAFENFileToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackupLANLAFENToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserLookupDataSet = New SelroZo.UserLookupDataSet()
        Me.UsersTableAdapter = New SelroZo.UserLookupDataSetTableAdapters.usersTableAdapter()
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.EditToolStripMenuItem, Me.ViewMenu, Me.SetupToolStripMenuItem, Me.ToolsMenu, Me.WindowsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(856, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientsToolStripMenuItem, Me.LoansToolStripMenuItem, Me.ToolStripSeparator5, Me.ImportClientsExcelToolStripMenuItem, Me.ImportExcelLoansToolStripMenuItem, Me.ToolStripSeparator10, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(37, 20)
        Me.FileMenu.Text = "&File"
        '
        'ClientsToolStripMenuItem
        '
        Me.ClientsToolStripMenuItem.Name = "ClientsToolStripMenuItem"
        Me.ClientsToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ClientsToolStripMenuItem.Text = "Import Welneto Clients"
        '
        'LoansToolStripMenuItem
        '
        Me.LoansToolStripMenuItem.Name = "LoansToolStripMenuItem"
        Me.LoansToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.LoansToolStripMenuItem.Text = "Import Welneto Loans"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(180, 6)
        '
        'ImportClientsExcelToolStripMenuItem
        '
        Me.ImportClientsExcelToolStripMenuItem.Name = "ImportClientsExcelToolStripMenuItem"
        Me.ImportClientsExcelToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ImportClientsExcelToolStripMenuItem.Text = "Import Excel Clients"
        Me.ImportClientsExcelToolStripMenuItem.Visible = False
        '
        'ImportExcelLoansToolStripMenuItem
        '
        Me.ImportExcelLoansToolStripMenuItem.Name = "ImportExcelLoansToolStripMenuItem"
        Me.ImportExcelLoansToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ImportExcelLoansToolStripMenuItem.Text = "Import Excel Loans"
        Me.ImportExcelLoansToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(180, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HeaderToolStripMenuItem, Me.IDIndividualToolStripMenuItem, Me.BDBusinessDataToolStripMenuItem, Me.SLSubjectLinkToolStripMenuItem1, Me.CIInstallmentContractToolStripMenuItem, Me.CNNonInstallmentContractToolStripMenuItem1, Me.CCCreditCardToolStripMenuItem1, Me.NENegativeEventsToolStripMenuItem1, Me.FooterToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'HeaderToolStripMenuItem
        '
        Me.HeaderToolStripMenuItem.Name = "HeaderToolStripMenuItem"
        Me.HeaderToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.HeaderToolStripMenuItem.Text = "LANLAFEN Header"
        '
        'IDIndividualToolStripMenuItem
        '
        Me.IDIndividualToolStripMenuItem.Name = "IDIndividualToolStripMenuItem"
        Me.IDIndividualToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.IDIndividualToolStripMenuItem.Text = "ID - Individuals"
        '
        'BDBusinessDataToolStripMenuItem
        '
        Me.BDBusinessDataToolStripMenuItem.Name = "BDBusinessDataToolStripMenuItem"
        Me.BDBusinessDataToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.BDBusinessDataToolStripMenuItem.Text = "BD - Business Data"
        Me.BDBusinessDataToolStripMenuItem.Visible = False
        '
        'SLSubjectLinkToolStripMenuItem1
        '
        Me.SLSubjectLinkToolStripMenuItem1.Name = "SLSubjectLinkToolStripMenuItem1"
        Me.SLSubjectLinkToolStripMenuItem1.Size = New System.Drawing.Size(238, 22)
        Me.SLSubjectLinkToolStripMenuItem1.Text = "SL - Subject Link"
        Me.SLSubjectLinkToolStripMenuItem1.Visible = False
        '
        'CIInstallmentContractToolStripMenuItem
        '
        Me.CIInstallmentContractToolStripMenuItem.Name = "CIInstallmentContractToolStripMenuItem"
        Me.CIInstallmentContractToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.CIInstallmentContractToolStripMenuItem.Text = "CI - Installment Contracts"
        '
        'CNNonInstallmentContractToolStripMenuItem1
        '
        Me.CNNonInstallmentContractToolStripMenuItem1.Name = "CNNonInstallmentContractToolStripMenuItem1"
        Me.CNNonInstallmentContractToolStripMenuItem1.Size = New System.Drawing.Size(238, 22)
        Me.CNNonInstallmentContractToolStripMenuItem1.Text = "CN - Non-Installment Contract"
        Me.CNNonInstallmentContractToolStripMenuItem1.Visible = False
        '
        'CCCreditCardToolStripMenuItem1
        '
        Me.CCCreditCardToolStripMenuItem1.Name = "CCCreditCardToolStripMenuItem1"
        Me.CCCreditCardToolStripMenuItem1.Size = New System.Drawing.Size(238, 22)
        Me.CCCreditCardToolStripMenuItem1.Text = "CC - Credit Card"
        Me.CCCreditCardToolStripMenuItem1.Visible = False
        '
        'NENegativeEventsToolStripMenuItem1
        '
        Me.NENegativeEventsToolStripMenuItem1.Name = "NENegativeEventsToolStripMenuItem1"
        Me.NENegativeEventsToolStripMenuItem1.Size = New System.Drawing.Size(238, 22)
        Me.NENegativeEventsToolStripMenuItem1.Text = "NE - Negative Events"
        '
        'FooterToolStripMenuItem
        '
        Me.FooterToolStripMenuItem.Name = "FooterToolStripMenuItem"
        Me.FooterToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.FooterToolStripMenuItem.Text = "LANLAFEN Footer"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreditReportToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolBarToolStripMenuItem, Me.StatusBarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(44, 20)
        Me.ViewMenu.Text = "&View"
        '
        'CreditReportToolStripMenuItem
        '
        Me.CreditReportToolStripMenuItem.Name = "CreditReportToolStripMenuItem"
        Me.CreditReportToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.CreditReportToolStripMenuItem.Text = "Credit Report"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(141, 6)
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ToolBarToolStripMenuItem.Text = "&Toolbar"
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Checked = True
        Me.StatusBarToolStripMenuItem.CheckOnClick = True
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.StatusBarToolStripMenuItem.Text = "&Status Bar"
        '
        'SetupToolStripMenuItem
        '
        Me.SetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProviderCodeToolStripMenuItem, Me.BranchCodeToolStripMenuItem, Me.IndividualToolStripMenuItem, Me.BusinessDataToolStripMenuItem, Me.InstallmentContractToolStripMenuItem, Me.CNNonInstallmentContractToolStripMenuItem, Me.CCCreditCardToolStripMenuItem, Me.NENegativeEventsToolStripMenuItem, Me.SLSubjectLinkToolStripMenuItem, Me.ToolStripSeparator2, Me.SetupLANLAFENDatabaseToolStripMenuItem})
        Me.SetupToolStripMenuItem.Name = "SetupToolStripMenuItem"
        Me.SetupToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.SetupToolStripMenuItem.Text = "&Setup"
        '
        'ProviderCodeToolStripMenuItem
        '
        Me.ProviderCodeToolStripMenuItem.Name = "ProviderCodeToolStripMenuItem"
        Me.ProviderCodeToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ProviderCodeToolStripMenuItem.Text = "Provider Code"
        '
        'BranchCodeToolStripMenuItem
        '
        Me.BranchCodeToolStripMenuItem.Name = "BranchCodeToolStripMenuItem"
        Me.BranchCodeToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.BranchCodeToolStripMenuItem.Text = "Branch Code"
        '
        'IndividualToolStripMenuItem
        '
        Me.IndividualToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TitleToolStripMenuItem, Me.CountryToolStripMenuItem, Me.GenderToolStripMenuItem, Me.CivilStatusToolStripMenuItem, Me.IdentificationTypeToolStripMenuItem, Me.OccupationStatusToolStripMenuItem, Me.YesNoToolStripMenuItem, Me.HouseOwnerLesseeTypeToolStripMenuItem, Me.IDCardTypeToolStripMenuItem, Me.AddressTypeToolStripMenuItem, Me.ContactTypeToolStripMenuItem, Me.AnnualMonthlyToolStripMenuItem, Me.CurrencyToolStripMenuItem, Me.PSICToolStripMenuItem, Me.PSOCToolStripMenuItem})
        Me.IndividualToolStripMenuItem.Name = "IndividualToolStripMenuItem"
        Me.IndividualToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.IndividualToolStripMenuItem.Text = "ID - Individual"
        '
        'TitleToolStripMenuItem
        '
        Me.TitleToolStripMenuItem.Name = "TitleToolStripMenuItem"
        Me.TitleToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.TitleToolStripMenuItem.Text = "Title"
        '
        'CountryToolStripMenuItem
        '
        Me.CountryToolStripMenuItem.Name = "CountryToolStripMenuItem"
        Me.CountryToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.CountryToolStripMenuItem.Text = "Country"
        '
        'GenderToolStripMenuItem
        '
        Me.GenderToolStripMenuItem.Name = "GenderToolStripMenuItem"
        Me.GenderToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.GenderToolStripMenuItem.Text = "Gender"
        '
        'CivilStatusToolStripMenuItem
        '
        Me.CivilStatusToolStripMenuItem.Name = "CivilStatusToolStripMenuItem"
        Me.CivilStatusToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.CivilStatusToolStripMenuItem.Text = "Civil Status"
        '
        'IdentificationTypeToolStripMenuItem
        '
        Me.IdentificationTypeToolStripMenuItem.Name = "IdentificationTypeToolStripMenuItem"
        Me.IdentificationTypeToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.IdentificationTypeToolStripMenuItem.Text = "Identification Type"
        '
        'OccupationStatusToolStripMenuItem
        '
        Me.OccupationStatusToolStripMenuItem.Name = "OccupationStatusToolStripMenuItem"
        Me.OccupationStatusToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.OccupationStatusToolStripMenuItem.Text = "Occupation Status"
        '
        'YesNoToolStripMenuItem
        '
        Me.YesNoToolStripMenuItem.Name = "YesNoToolStripMenuItem"
        Me.YesNoToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.YesNoToolStripMenuItem.Text = "YesNo"
        '
        'HouseOwnerLesseeTypeToolStripMenuItem
        '
        Me.HouseOwnerLesseeTypeToolStripMenuItem.Name = "HouseOwnerLesseeTypeToolStripMenuItem"
        Me.HouseOwnerLesseeTypeToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.HouseOwnerLesseeTypeToolStripMenuItem.Text = "House Owner Lessee Type"
        '
        'IDCardTypeToolStripMenuItem
        '
        Me.IDCardTypeToolStripMenuItem.Name = "IDCardTypeToolStripMenuItem"
        Me.IDCardTypeToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.IDCardTypeToolStripMenuItem.Text = "ID Card Type"
        '
        'AddressTypeToolStripMenuItem
        '
        Me.AddressTypeToolStripMenuItem.Name = "AddressTypeToolStripMenuItem"
        Me.AddressTypeToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.AddressTypeToolStripMenuItem.Text = "Address Type"
        '
        'ContactTypeToolStripMenuItem
        '
        Me.ContactTypeToolStripMenuItem.Name = "ContactTypeToolStripMenuItem"
        Me.ContactTypeToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.ContactTypeToolStripMenuItem.Text = "Contact Type"
        '
        'AnnualMonthlyToolStripMenuItem
        '
        Me.AnnualMonthlyToolStripMenuItem.Name = "AnnualMonthlyToolStripMenuItem"
        Me.AnnualMonthlyToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.AnnualMonthlyToolStripMenuItem.Text = "Annual Monthly"
        '
        'CurrencyToolStripMenuItem
        '
        Me.CurrencyToolStripMenuItem.Name = "CurrencyToolStripMenuItem"
        Me.CurrencyToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.CurrencyToolStripMenuItem.Text = "Currency"
        '
        'PSICToolStripMenuItem
        '
        Me.PSICToolStripMenuItem.Name = "PSICToolStripMenuItem"
        Me.PSICToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.PSICToolStripMenuItem.Text = "PSIC"
        '
        'PSOCToolStripMenuItem
        '
        Me.PSOCToolStripMenuItem.Name = "PSOCToolStripMenuItem"
        Me.PSOCToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.PSOCToolStripMenuItem.Text = "PSOC"
        '
        'BusinessDataToolStripMenuItem
        '
        Me.BusinessDataToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YesNoToolStripMenuItem1, Me.LegalFormToolStripMenuItem, Me.FirmSizeToolStripMenuItem, Me.AddressTypeToolStripMenuItem1})
        Me.BusinessDataToolStripMenuItem.Name = "BusinessDataToolStripMenuItem"
        Me.BusinessDataToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.BusinessDataToolStripMenuItem.Text = "BD - Business Data"
        '
        'YesNoToolStripMenuItem1
        '
        Me.YesNoToolStripMenuItem1.Name = "YesNoToolStripMenuItem1"
        Me.YesNoToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.YesNoToolStripMenuItem1.Text = "YesNo"
        '
        'LegalFormToolStripMenuItem
        '
        Me.LegalFormToolStripMenuItem.Name = "LegalFormToolStripMenuItem"
        Me.LegalFormToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.LegalFormToolStripMenuItem.Text = "Legal Form"
        '
        'FirmSizeToolStripMenuItem
        '
        Me.FirmSizeToolStripMenuItem.Name = "FirmSizeToolStripMenuItem"
        Me.FirmSizeToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.FirmSizeToolStripMenuItem.Text = "Firm Size"
        '
        'AddressTypeToolStripMenuItem1
        '
        Me.AddressTypeToolStripMenuItem1.Name = "AddressTypeToolStripMenuItem1"
        Me.AddressTypeToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.AddressTypeToolStripMenuItem1.Text = "Address Type"
        '
        'InstallmentContractToolStripMenuItem
        '
        Me.InstallmentContractToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RoleToolStripMenuItem, Me.ContractStatusToolStripMenuItem, Me.ReorganizedCreditToolStripMenuItem, Me.TransactionTypeToolStripMenuItem, Me.ContractPhaseToolStripMenuItem, Me.OverdueDaysToolStripMenuItem, Me.NewUsedToolStripMenuItem, Me.InstallmentTypeToolStripMenuItem, Me.GoodTypeToolStripMenuItem, Me.InstallmentContractTypeToolStripMenuItem, Me.PaymentMethodToolStripMenuItem, Me.PaymentPeriodicityToolStripMenuItem})
        Me.InstallmentContractToolStripMenuItem.Name = "InstallmentContractToolStripMenuItem"
        Me.InstallmentContractToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.InstallmentContractToolStripMenuItem.Text = "CI - Installment Contract"
        '
        'RoleToolStripMenuItem
        '
        Me.RoleToolStripMenuItem.Name = "RoleToolStripMenuItem"
        Me.RoleToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.RoleToolStripMenuItem.Text = "Role"
        '
        'ContractStatusToolStripMenuItem
        '
        Me.ContractStatusToolStripMenuItem.Name = "ContractStatusToolStripMenuItem"
        Me.ContractStatusToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ContractStatusToolStripMenuItem.Text = "Contract Status"
        '
        'ReorganizedCreditToolStripMenuItem
        '
        Me.ReorganizedCreditToolStripMenuItem.Name = "ReorganizedCreditToolStripMenuItem"
        Me.ReorganizedCreditToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ReorganizedCreditToolStripMenuItem.Text = "Reorganized Credit"
        '
        'TransactionTypeToolStripMenuItem
        '
        Me.TransactionTypeToolStripMenuItem.Name = "TransactionTypeToolStripMenuItem"
        Me.TransactionTypeToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.TransactionTypeToolStripMenuItem.Text = "Transaction Type"
        '
        'ContractPhaseToolStripMenuItem
        '
        Me.ContractPhaseToolStripMenuItem.Name = "ContractPhaseToolStripMenuItem"
        Me.ContractPhaseToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ContractPhaseToolStripMenuItem.Text = "Contract Phase"
        '
        'OverdueDaysToolStripMenuItem
        '
        Me.OverdueDaysToolStripMenuItem.Name = "OverdueDaysToolStripMenuItem"
        Me.OverdueDaysToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.OverdueDaysToolStripMenuItem.Text = "Overdue Days"
        '
        'NewUsedToolStripMenuItem
        '
        Me.NewUsedToolStripMenuItem.Name = "NewUsedToolStripMenuItem"
        Me.NewUsedToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.NewUsedToolStripMenuItem.Text = "New Used"
        '
        'InstallmentTypeToolStripMenuItem
        '
        Me.InstallmentTypeToolStripMenuItem.Name = "InstallmentTypeToolStripMenuItem"
        Me.InstallmentTypeToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.InstallmentTypeToolStripMenuItem.Text = "Installment Type"
        '
        'GoodTypeToolStripMenuItem
        '
        Me.GoodTypeToolStripMenuItem.Name = "GoodTypeToolStripMenuItem"
        Me.GoodTypeToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.GoodTypeToolStripMenuItem.Text = "Goods Type"
        '
        'InstallmentContractTypeToolStripMenuItem
        '
        Me.InstallmentContractTypeToolStripMenuItem.Name = "InstallmentContractTypeToolStripMenuItem"
        Me.InstallmentContractTypeToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.InstallmentContractTypeToolStripMenuItem.Text = "Installment Contract Type"
        '
        'PaymentMethodToolStripMenuItem
        '
        Me.PaymentMethodToolStripMenuItem.Name = "PaymentMethodToolStripMenuItem"
        Me.PaymentMethodToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.PaymentMethodToolStripMenuItem.Text = "Payment Method"
        '
        'PaymentPeriodicityToolStripMenuItem
        '
        Me.PaymentPeriodicityToolStripMenuItem.Name = "PaymentPeriodicityToolStripMenuItem"
        Me.PaymentPeriodicityToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.PaymentPeriodicityToolStripMenuItem.Text = "Payment Periodicity"
        '
        'CNNonInstallmentContractToolStripMenuItem
        '
        Me.CNNonInstallmentContractToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GuaranteeCustomerTypeToolStripMenuItem, Me.GuaranteesToolStripMenuItem, Me.ContractStatusToolStripMenuItem1, Me.CreditPurposeToolStripMenuItem, Me.ContractTypeToolStripMenuItem})
        Me.CNNonInstallmentContractToolStripMenuItem.Name = "CNNonInstallmentContractToolStripMenuItem"
        Me.CNNonInstallmentContractToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.CNNonInstallmentContractToolStripMenuItem.Text = "CN - Non-Installment Contract"
        '
        'GuaranteeCustomerTypeToolStripMenuItem
        '
        Me.GuaranteeCustomerTypeToolStripMenuItem.Name = "GuaranteeCustomerTypeToolStripMenuItem"
        Me.GuaranteeCustomerTypeToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.GuaranteeCustomerTypeToolStripMenuItem.Text = "Guarantee Customer Type"
        '
        'GuaranteesToolStripMenuItem
        '
        Me.GuaranteesToolStripMenuItem.Name = "GuaranteesToolStripMenuItem"
        Me.GuaranteesToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.GuaranteesToolStripMenuItem.Text = "Guarantees"
        '
        'ContractStatusToolStripMenuItem1
        '
        Me.ContractStatusToolStripMenuItem1.Name = "ContractStatusToolStripMenuItem1"
        Me.ContractStatusToolStripMenuItem1.Size = New System.Drawing.Size(210, 22)
        Me.ContractStatusToolStripMenuItem1.Text = "Contract Status"
        '
        'CreditPurposeToolStripMenuItem
        '
        Me.CreditPurposeToolStripMenuItem.Name = "CreditPurposeToolStripMenuItem"
        Me.CreditPurposeToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.CreditPurposeToolStripMenuItem.Text = "Credit Purpose"
        '
        'ContractTypeToolStripMenuItem
        '
        Me.ContractTypeToolStripMenuItem.Name = "ContractTypeToolStripMenuItem"
        Me.ContractTypeToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.ContractTypeToolStripMenuItem.Text = "Contract Type"
        '
        'CCCreditCardToolStripMenuItem
        '
        Me.CCCreditCardToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContractStatusToolStripMenuItem2, Me.ServicesUtilitiesContractStatusToolStripMenuItem, Me.ContractTypeToolStripMenuItem1, Me.CardPremiumToolStripMenuItem})
        Me.CCCreditCardToolStripMenuItem.Name = "CCCreditCardToolStripMenuItem"
        Me.CCCreditCardToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.CCCreditCardToolStripMenuItem.Text = "CC - Credit Card"
        '
        'ContractStatusToolStripMenuItem2
        '
        Me.ContractStatusToolStripMenuItem2.Name = "ContractStatusToolStripMenuItem2"
        Me.ContractStatusToolStripMenuItem2.Size = New System.Drawing.Size(244, 22)
        Me.ContractStatusToolStripMenuItem2.Text = "Credit Card Contract Status"
        '
        'ServicesUtilitiesContractStatusToolStripMenuItem
        '
        Me.ServicesUtilitiesContractStatusToolStripMenuItem.Name = "ServicesUtilitiesContractStatusToolStripMenuItem"
        Me.ServicesUtilitiesContractStatusToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.ServicesUtilitiesContractStatusToolStripMenuItem.Text = "Services/Utilities Contract Status"
        '
        'ContractTypeToolStripMenuItem1
        '
        Me.ContractTypeToolStripMenuItem1.Name = "ContractTypeToolStripMenuItem1"
        Me.ContractTypeToolStripMenuItem1.Size = New System.Drawing.Size(244, 22)
        Me.ContractTypeToolStripMenuItem1.Text = "Contract Type"
        '
        'CardPremiumToolStripMenuItem
        '
        Me.CardPremiumToolStripMenuItem.Name = "CardPremiumToolStripMenuItem"
        Me.CardPremiumToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.CardPremiumToolStripMenuItem.Text = "Card Premium"
        '
        'NENegativeEventsToolStripMenuItem
        '
        Me.NENegativeEventsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EventStatusToolStripMenuItem, Me.SubjectInfoTypeToolStripMenuItem})
        Me.NENegativeEventsToolStripMenuItem.Name = "NENegativeEventsToolStripMenuItem"
        Me.NENegativeEventsToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.NENegativeEventsToolStripMenuItem.Text = "NE - Negative Events"
        '
        'EventStatusToolStripMenuItem
        '
        Me.EventStatusToolStripMenuItem.Name = "EventStatusToolStripMenuItem"
        Me.EventStatusToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EventStatusToolStripMenuItem.Text = "Event Status"
        '
        'SubjectInfoTypeToolStripMenuItem
        '
        Me.SubjectInfoTypeToolStripMenuItem.Name = "SubjectInfoTypeToolStripMenuItem"
        Me.SubjectInfoTypeToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SubjectInfoTypeToolStripMenuItem.Text = "Subject Info Type"
        '
        'SLSubjectLinkToolStripMenuItem
        '
        Me.SLSubjectLinkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompanyRoleToolStripMenuItem})
        Me.SLSubjectLinkToolStripMenuItem.Name = "SLSubjectLinkToolStripMenuItem"
        Me.SLSubjectLinkToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.SLSubjectLinkToolStripMenuItem.Text = "SL - Subject Link"
        '
        'CompanyRoleToolStripMenuItem
        '
        Me.CompanyRoleToolStripMenuItem.Name = "CompanyRoleToolStripMenuItem"
        Me.CompanyRoleToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CompanyRoleToolStripMenuItem.Text = "Company Role"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(235, 6)
        '
        'SetupLANLAFENDatabaseToolStripMenuItem
        '
        Me.SetupLANLAFENDatabaseToolStripMenuItem.Name = "SetupLANLAFENDatabaseToolStripMenuItem"
        Me.SetupLANLAFENDatabaseToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.SetupLANLAFENDatabaseToolStripMenuItem.Text = "Setup LANLAFEN Database"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.ToolStripSeparator8, Me.BackupLANLAFENDatabaseToolStripMenuItem, Me.RestoreLANLAFENDatabaseToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(46, 20)
        Me.ToolsMenu.Text = "&Tools"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.OptionsToolStripMenuItem.Text = "Generate LANLAFEN Text File"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(191, 6)
        '
        'BackupLANLAFENDatabaseToolStripMenuItem
        '
        Me.BackupLANLAFENDatabaseToolStripMenuItem.Name = "BackupLANLAFENDatabaseToolStripMenuItem"
        Me.BackupLANLAFENDatabaseToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.BackupLANLAFENDatabaseToolStripMenuItem.Text = "Backup LANLAFEN Database"
        '
        'RestoreLANLAFENDatabaseToolStripMenuItem
        '
        Me.RestoreLANLAFENDatabaseToolStripMenuItem.Name = "RestoreLANLAFENDatabaseToolStripMenuItem"
        Me.RestoreLANLAFENDatabaseToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.RestoreLANLAFENDatabaseToolStripMenuItem.Text = "Restore LANLAFEN Database"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(68, 20)
        Me.WindowsMenu.Text = "&Windows"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.CascadeToolStripMenuItem.Text = "&Cascade"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.TileVerticalToolStripMenuItem.Text = "Tile &Vertical"
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.TileHorizontalToolStripMenuItem.Text = "Tile &Horizontal"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckForUpdatesToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(44, 20)
        Me.HelpMenu.Text = "&Help"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for Updates"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel, Me.AppStatusLabel, Me.AppProgressBar, Me.CopyrightToolStripStatusLabel, Me.AppActivationToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 439)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(856, 24)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(0, 19)
        Me.ToolStripStatusLabel.ToolTipText = "Ready"
        '
        'AppStatusLabel
        '
        Me.AppStatusLabel.Name = "AppStatusLabel"
        Me.AppStatusLabel.Size = New System.Drawing.Size(526, 19)
        Me.AppStatusLabel.Spring = True
        Me.AppStatusLabel.Text = "Ready"
        Me.AppStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AppProgressBar
        '
        Me.AppProgressBar.Name = "AppProgressBar"
        Me.AppProgressBar.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.AppProgressBar.Size = New System.Drawing.Size(160, 18)
        Me.AppProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AppProgressBar.Visible = False
        '
        'CopyrightToolStripStatusLabel
        '
        Me.CopyrightToolStripStatusLabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.CopyrightToolStripStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.CopyrightToolStripStatusLabel.IsLink = True
        Me.CopyrightToolStripStatusLabel.Name = "CopyrightToolStripStatusLabel"
        Me.CopyrightToolStripStatusLabel.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.CopyrightToolStripStatusLabel.Size = New System.Drawing.Size(195, 19)
        Me.CopyrightToolStripStatusLabel.Text = "© 2017-2022 Fabrikam Labs"
        '
        'AppActivationToolStripStatusLabel
        '
        Me.AppActivationToolStripStatusLabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.AppActivationToolStripStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.AppActivationToolStripStatusLabel.IsLink = True
        Me.AppActivationToolStripStatusLabel.Name = "AppActivationToolStripStatusLabel"
        Me.AppActivationToolStripStatusLabel.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.AppActivationToolStripStatusLabel.Size = New System.Drawing.Size(120, 19)
        Me.AppActivationToolStripStatusLabel.Text = "Product Activation"
        '
        'ToolStrip
        '
        Me.ToolStrip.Enabled = False
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator4, Me.ImportExcelClientsToolStripButton, Me.ImportExcelLoansToolStripButton, Me.ToolStripSeparator11, Me.EditHeaderToolStripButton, Me.EditIndividualToolStripButton, Me.EditContractToolStripButton, Me.NegaEventsToolStripButton, Me.EditFooterToolStripButton, Me.ToolStripSeparator3, Me.ViewCreditReportToolStripButton, Me.ToolStripSeparator7, Me.GenLANLAFENFileToolStripButton, Me.ToolStripSeparator9, Me.BackupLANLAFENToolStripButton, Me.ToolStripSeparator6, Me.ExitToolStripButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(856, 54)
        Me.ToolStrip.TabIndex = 11
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.user_green
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(59, 51)
        Me.ToolStripButton1.Text = "Welneto CL"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton1.ToolTipText = "Import Welneto Clients"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.money_add
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(60, 51)
        Me.ToolStripButton2.Text = "Welneto LN"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton2.ToolTipText = "Import Welneto Loans"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 54)
        '
        'ImportExcelClientsToolStripButton
        '
        Me.ImportExcelClientsToolStripButton.Image = My.Resources.Resources.participation_rate
        Me.ImportExcelClientsToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImportExcelClientsToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportExcelClientsToolStripButton.Name = "ImportExcelClientsToolStripButton"
        Me.ImportExcelClientsToolStripButton.Size = New System.Drawing.Size(55, 51)
        Me.ImportExcelClientsToolStripButton.Text = "Excel CL"
        Me.ImportExcelClientsToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ImportExcelClientsToolStripButton.ToolTipText = "Import Excel File with Clients"
        Me.ImportExcelClientsToolStripButton.Visible = False
        '
        'ImportExcelLoansToolStripButton
        '
        Me.ImportExcelLoansToolStripButton.Image = My.Resources.Resources.table_money
        Me.ImportExcelLoansToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImportExcelLoansToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportExcelLoansToolStripButton.Name = "ImportExcelLoansToolStripButton"
        Me.ImportExcelLoansToolStripButton.Size = New System.Drawing.Size(56, 51)
        Me.ImportExcelLoansToolStripButton.Text = "Excel LN"
        Me.ImportExcelLoansToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ImportExcelLoansToolStripButton.ToolTipText = "Import Excel File with Loans"
        Me.ImportExcelLoansToolStripButton.Visible = False
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 54)
        Me.ToolStripSeparator11.Visible = False
        '
        'EditHeaderToolStripButton
        '
        Me.EditHeaderToolStripButton.Image = My.Resources.Resources.align_center
        Me.EditHeaderToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EditHeaderToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditHeaderToolStripButton.Name = "EditHeaderToolStripButton"
        Me.EditHeaderToolStripButton.Size = New System.Drawing.Size(49, 51)
        Me.EditHeaderToolStripButton.Text = "Header"
        Me.EditHeaderToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.EditHeaderToolStripButton.ToolTipText = "Edit Header"
        '
        'EditIndividualToolStripButton
        '
        Me.EditIndividualToolStripButton.Image = My.Resources.Resources.vcard_edit
        Me.EditIndividualToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EditIndividualToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditIndividualToolStripButton.Name = "EditIndividualToolStripButton"
        Me.EditIndividualToolStripButton.Size = New System.Drawing.Size(63, 51)
        Me.EditIndividualToolStripButton.Text = "Individual"
        Me.EditIndividualToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.EditIndividualToolStripButton.ToolTipText = "Edit Individual"
        '
        'EditContractToolStripButton
        '
        Me.EditContractToolStripButton.Image = My.Resources.Resources.page_edit
        Me.EditContractToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EditContractToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditContractToolStripButton.Name = "EditContractToolStripButton"
        Me.EditContractToolStripButton.Size = New System.Drawing.Size(57, 51)
        Me.EditContractToolStripButton.Text = "Contract"
        Me.EditContractToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.EditContractToolStripButton.ToolTipText = "Edit Installment Contract"
        '
        'NegaEventsToolStripButton
        '
        Me.NegaEventsToolStripButton.Image = My.Resources.Resources.newspaper_delete
        Me.NegaEventsToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NegaEventsToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NegaEventsToolStripButton.Name = "NegaEventsToolStripButton"
        Me.NegaEventsToolStripButton.Size = New System.Drawing.Size(45, 51)
        Me.NegaEventsToolStripButton.Text = "Events"
        Me.NegaEventsToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.NegaEventsToolStripButton.ToolTipText = "Edit Negative Events"
        '
        'EditFooterToolStripButton
        '
        Me.EditFooterToolStripButton.Image = My.Resources.Resources.document_comment_below
        Me.EditFooterToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EditFooterToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditFooterToolStripButton.Name = "EditFooterToolStripButton"
        Me.EditFooterToolStripButton.Size = New System.Drawing.Size(45, 51)
        Me.EditFooterToolStripButton.Text = "Footer"
        Me.EditFooterToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.EditFooterToolStripButton.ToolTipText = "Edit Footer"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 54)
        '
        'ViewCreditReportToolStripButton
        '
        Me.ViewCreditReportToolStripButton.Image = My.Resources.Resources.curriculum_vitae
        Me.ViewCreditReportToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ViewCreditReportToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ViewCreditReportToolStripButton.Name = "ViewCreditReportToolStripButton"
        Me.ViewCreditReportToolStripButton.Size = New System.Drawing.Size(46, 51)
        Me.ViewCreditReportToolStripButton.Text = "Report"
        Me.ViewCreditReportToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ViewCreditReportToolStripButton.ToolTipText = "View Credit Report"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 54)
        '
        'GenLANLAFENFileToolStripButton
        '
        Me.GenLANLAFENFileToolStripButton.Image = My.Resources.Resources.file_extension_txt
        Me.GenLANLAFENFileToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GenLANLAFENFileToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GenLANLAFENFileToolStripButton.Name = "GenLANLAFENFileToolStripButton"
        Me.GenLANLAFENFileToolStripButton.Size = New System.Drawing.Size(58, 51)
        Me.GenLANLAFENFileToolStripButton.Text = "Generate"
        Me.GenLANLAFENFileToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GenLANLAFENFileToolStripButton.ToolTipText = "Generate LANLAFEN Text File"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 54)
        '
        'BackupLANLAFENToolStripButton
        '
        Me.BackupLANLAFENToolStripButton.Image = My.Resources.Resources.database_save
        Me.BackupLANLAFENToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BackupLANLAFENToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BackupLANLAFENToolStripButton.Name = "BackupLANLAFENToolStripButton"
        Me.BackupLANLAFENToolStripButton.Size = New System.Drawing.Size(50, 51)
        Me.BackupLANLAFENToolStripButton.Text = "Backup"
        Me.BackupLANLAFENToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BackupLANLAFENToolStripButton.ToolTipText = "Backup LANLAFEN Data"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 54)
        '
        'ExitToolStripButton
        '
        Me.ExitToolStripButton.Image = My.Resources.Resources.door_out
        Me.ExitToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExitToolStripButton.Name = "ExitToolStripButton"
        Me.ExitToolStripButton.Size = New System.Drawing.Size(36, 51)
        Me.ExitToolStripButton.Text = "Exit"
        Me.ExitToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "users"
        Me.UsersBindingSource.DataSource = Me.UserLookupDataSet
        '
        'UserLookupDataSet
        '
        Me.UserLookupDataSet.DataSetName = "UserLookupDataSet"
        Me.UserLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(856, 463)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "Main"
        Me.Text = "Welneto LANLAFEN Data Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
