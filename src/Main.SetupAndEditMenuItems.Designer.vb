Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents ContractStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReorganizedCreditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransactionTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContractPhaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OverdueDaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewUsedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstallmentTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoodTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstallmentContractTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentMethodToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentPeriodicityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CNNonInstallmentContractToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuaranteeCustomerTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuaranteesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContractStatusToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreditPurposeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContractTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CCCreditCardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContractStatusToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ServicesUtilitiesContractStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContractTypeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CardPremiumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NENegativeEventsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EventStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubjectInfoTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SLSubjectLinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyRoleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProviderCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreditReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BranchCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IDIndividualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BDBusinessDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SLSubjectLinkToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CIInstallmentContractToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CNNonInstallmentContractToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CCCreditCardToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NENegativeEventsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
