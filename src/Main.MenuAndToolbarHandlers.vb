' Wires the main window's menu items, toolbar buttons and status-bar labels to the screens they
' open. Most handlers take a form's default instance, make it an MDI child of this window, show it
' and bring it to the front. Some also maximize it. The rest open a modal dialog owned by this
' window. Toolbar buttons hold no logic of their own: each passes sender and e to the matching
' menu handler, so every screen has a single opening routine. Default instances are reused, so a
' second click reactivates the child that is already open instead of creating another.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Menu Handlers"

    ''' <summary>
    ''' MdiParent is set before Show so the form opens inside this window's client area. This window
    ''' must be an MDI container, or the assignment throws. Show has no visible effect on a form
    ''' that is already open, so Activate is the call that brings an existing child back to the
    ''' front.
    ''' </summary>
    Private Sub ContractTypeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContractTypeToolStripMenuItem1.Click
        CCContractTypeSetupForm.MdiParent = Me
        CCContractTypeSetupForm.Show()
        CCContractTypeSetupForm.Activate()
    End Sub

    Private Sub CardPremiumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CardPremiumToolStripMenuItem.Click
        CCCardPremiumSetupForm.MdiParent = Me
        CCCardPremiumSetupForm.Show()
        CCCardPremiumSetupForm.Activate()
    End Sub

    Private Sub EventStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventStatusToolStripMenuItem.Click
        NEEventStatusSetupForm.MdiParent = Me
        NEEventStatusSetupForm.Show()
        NEEventStatusSetupForm.Activate()
    End Sub

    Private Sub SubjectInfoTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubjectInfoTypeToolStripMenuItem.Click
        NESubInfoTypeSetupForm.MdiParent = Me
        NESubInfoTypeSetupForm.Show()
        NESubInfoTypeSetupForm.Activate()
        ' Height is set after Show, so it applies to the child as displayed and leaves 105 pixels
        ' of this window's client height unused. For example, a client height of 700 gives a child
        ' 595 high. The child is resized again on every click.
        NESubInfoTypeSetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub CompanyRoleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyRoleToolStripMenuItem.Click
        SLCompanyRoleSetupForm.MdiParent = Me
        SLCompanyRoleSetupForm.Show()
        SLCompanyRoleSetupForm.Activate()
    End Sub

    Private Sub HeaderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeaderToolStripMenuItem.Click
        LANLAFENHeaderForm.MdiParent = Me
        LANLAFENHeaderForm.Show()
        LANLAFENHeaderForm.Activate()
    End Sub

    Private Sub FooterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FooterToolStripMenuItem.Click
        LANLAFENFooterForm.MdiParent = Me
        LANLAFENFooterForm.Show()
        LANLAFENFooterForm.Activate()
    End Sub

    Private Sub IDIndividualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IDIndividualToolStripMenuItem.Click
        IndividualForm.MdiParent = Me
        IndividualForm.Show()
        IndividualForm.Activate()
        ' Maximizing after Activate makes the child fill this window's client area. Refresh then
        ' forces an immediate repaint of the maximized child. The same four-step sequence is
        ' repeated by the other full-screen handlers below.
        IndividualForm.WindowState = FormWindowState.Maximized
        IndividualForm.Refresh()
    End Sub

    Private Sub CopyrightToolStripStatusLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyrightToolStripStatusLabel.Click
        ' Process.Start hands the string to the operating system shell, which opens it with
        ' whatever program is registered for it. Any failure there surfaces as an exception thrown
        ' from this handler.
        Process.Start("www.vendor.example")
    End Sub

    Private Sub AppActivationToolStripStatusLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppActivationToolStripStatusLabel.Click
        ' ShowDialog with this window as owner is modal. The handler does not return until the
        ' dialog closes, and the dialog stays above the main window until then.
        ProductActivationDialog.ShowDialog(Me)
    End Sub
#End Region

    Private Sub CreditReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditReportToolStripMenuItem.Click
        ViewCreditReportForm.MdiParent = Me
        ViewCreditReportForm.Show()
        ViewCreditReportForm.Activate()
    End Sub

    ''' <summary>
    ''' The Options menu item opens the file generation screen. The GenLANLAFENFile toolbar button
    ''' reaches the same screen through this handler.
    ''' </summary>
    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        GenLANLAFENFileForm.MdiParent = Me
        GenLANLAFENFileForm.Show()
        GenLANLAFENFileForm.Activate()
        GenLANLAFENFileForm.WindowState = FormWindowState.Maximized
        GenLANLAFENFileForm.Refresh()
    End Sub

#Region "ToolBar Handlers"

    ''' <summary>
    ''' Each toolbar button forwards sender and e unchanged to its menu handler. Any change to a
    ''' menu handler's behaviour therefore also applies to its button.
    ''' </summary>
    Private Sub EditHeaderToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditHeaderToolStripButton.Click
        HeaderToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub EditIndividualToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditIndividualToolStripButton.Click
        IDIndividualToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub EditContractToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditContractToolStripButton.Click
        ' The contract button maps to the installment contract menu item, whose handler is defined
        ' further down in this class.
        CIInstallmentContractToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub EditFooterToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditFooterToolStripButton.Click
        FooterToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ViewCreditReportToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewCreditReportToolStripButton.Click
        CreditReportToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub GenLANLAFENFileToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenLANLAFENFileToolStripButton.Click
        OptionsToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ClientsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientsToolStripMenuItem.Click
        ImportWelnetoClientsForm.MdiParent = Me

        ImportWelnetoClientsForm.Show()
        ImportWelnetoClientsForm.Activate()
        ImportWelnetoClientsForm.WindowState = FormWindowState.Maximized
        ImportWelnetoClientsForm.Refresh()
    End Sub

    Private Sub LoansToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoansToolStripMenuItem.Click
        ImportWelnetoLoansForm.MdiParent = Me

        ImportWelnetoLoansForm.Show()
        ImportWelnetoLoansForm.Activate()
        ImportWelnetoLoansForm.WindowState = FormWindowState.Maximized
        ImportWelnetoLoansForm.Refresh()
    End Sub

    ''' <summary>
    ''' ToolStripButton1 and ToolStripButton2 forward to the Clients and Loans import handlers
    ''' respectively.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ClientsToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        LoansToolStripMenuItem_Click(sender, e)
    End Sub

#End Region

    Private Sub CIInstallmentContractToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CIInstallmentContractToolStripMenuItem.Click
        ContractsForm.MdiParent = Me

        ContractsForm.Show()
        ContractsForm.Activate()
        ContractsForm.WindowState = FormWindowState.Maximized
        ContractsForm.Refresh()
    End Sub

    Private Sub SetupLANLAFENDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupLANLAFENDatabaseToolStripMenuItem.Click
        ' The database setup dialog is modal and owned by this window, so the user cannot work in
        ' any child screen until it closes.
        SetupCISADBDialog.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' The backup button goes through the menu handler, so both entry points show the same modal
    ''' backup dialog.
    ''' </summary>
    Private Sub BackupLANLAFENToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupLANLAFENToolStripButton.Click
        BackupLANLAFENDatabaseToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub BackupLANLAFENDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupLANLAFENDatabaseToolStripMenuItem.Click
        BackupLANLAFENDataDialog.ShowDialog(Me)
    End Sub

    Private Sub RestoreLANLAFENDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreLANLAFENDatabaseToolStripMenuItem.Click
        ' Restore is modal like backup. The handler blocks until RestoreLANLAFENDataDialog is
        ' dismissed.
        RestoreLANLAFENDataDialog.ShowDialog(Me)
    End Sub

    Private Sub NENegativeEventsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NENegativeEventsToolStripMenuItem1.Click
        NegativeEventsForm.MdiParent = Me

        NegativeEventsForm.Show()
        NegativeEventsForm.Activate()
        NegativeEventsForm.WindowState = FormWindowState.Maximized
        NegativeEventsForm.Refresh()
    End Sub

    ''' <summary>
    ''' The negative events button reuses the menu handler, so it opens the same maximized child.
    ''' </summary>
    Private Sub NegaEventsToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NegaEventsToolStripButton.Click
        NENegativeEventsToolStripMenuItem1_Click(sender, e)
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        ' The update check runs in a modal dialog owned by this window and blocks the menu until
        ' it closes.
        CheckForUpdatesDialog.ShowDialog(Me)
    End Sub

    Private Sub ImportExcelClientsToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportExcelClientsToolStripButton.Click
        ImportClientsExcelToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The Excel client import screen opens maximized, the same way as the other import screens.
    ''' The ImportExcelClients toolbar button also reaches it through this handler.
    ''' </summary>
    Private Sub ImportClientsExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportClientsExcelToolStripMenuItem.Click
        ImportExcelClientsForm.MdiParent = Me
        ImportExcelClientsForm.Show()
        ImportExcelClientsForm.Activate()
        ImportExcelClientsForm.WindowState = FormWindowState.Maximized
        ImportExcelClientsForm.Refresh()
    End Sub
End Class
