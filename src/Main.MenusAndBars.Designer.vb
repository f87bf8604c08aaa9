Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExitToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndividualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TitleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CountryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CivilStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IdentificationTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OccupationStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YesNoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HouseOwnerLesseeTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IDCardTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddressTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnnualMonthlyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrencyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PSICToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PSOCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BusinessDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YesNoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LegalFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirmSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddressTypeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstallmentContractToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
