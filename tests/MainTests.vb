''' <summary>
''' The main window: every menu item and toolbar button opens its form, through Main's own
''' handlers. Main is not shown (its Shown handler is the licence check and the login); the
''' handlers are clicked on the program's Main as it stands behind them.
''' </summary>
Public Class MainTests

    ''' <summary>
    ''' The type names that must be seen opened, either as a modal dialog caught by the timer below
    ''' or as an MDI child of Main. The check runs one way only, so a form that opens but is not
    ''' listed here does not fail the test.
    ''' </summary>
    Private Shared ReadOnly Opened As String() = {
        "IDTitleForm", "ProviderCodeForm", "BranchCodesForm", "CountryForm", "GenderSetupForm", "CivilStatusSetupForm",
        "IdenTypeSetupForm", "OccupStatusSetupForm", "IDYesNoSetupForm", "HOLTypeSetupForm", "IDCardTypeSetupForm",
        "AddressTypeSetupForm", "IDContactTypeSetupForm", "AnnualMonthlySetupForm", "CurrencySetupForm", "PSICSetupForm",
        "PSOCSetupForm", "BDYesNoSetupForm", "BDLegalSetupForm", "BDFirmSizeSetupForm", "BDAddressTypeSetupForm",
        "CIRoleSetupForm", "CIContractStatusSetupForm", "CIReorgCreditSetupForm", "CITransTypeSetupForm",
        "CIContractPhaseSetupForm", "CIOverdueDaysSetupForm", "CINewUsedSetupForm", "CIInstallmentTypeSetupForm",
        "CIGoodsTypeSetupForm", "CIInstConTypeSetupForm", "CIPaymentMethodSetupForm", "CIPaymentPeriodSetupForm",
        "CNGteeCustTypeSetupForm", "CNGuaranteesSetupForm", "CNContractStatusSetupForm", "CNCreditPurposeSetupForm",
        "CNContractTypeSetupForm", "CCContractStatusSetupForm", "CCServiceConStatusSetupForm", "CCContractTypeSetupForm",
        "CCCardPremiumSetupForm", "NEEventStatusSetupForm", "NESubInfoTypeSetupForm", "SLCompanyRoleSetupForm",
        "LANLAFENHeaderForm", "LANLAFENFooterForm", "IndividualForm", "ContractsForm", "NegativeEventsForm",
        "ViewCreditReportForm", "GenLANLAFENFileForm", "ImportWelnetoClientsForm", "ImportWelnetoLoansForm",
        "ImportExcelClientsForm", "AboutBox", "SetupCISADBDialog", "BackupLANLAFENDataDialog",
        "RestoreLANLAFENDataDialog", "CheckForUpdatesDialog"}

    ''' <summary>
    ''' Yields each top-level item, then every item nested under it at any depth. An explicit stack
    ''' is used instead of recursion, so popping makes items within one drop-down come out in
    ''' reverse order, and the test does not depend on that order.
    ''' </summary>
    Private Shared Iterator Function Items(ByVal strip As ToolStrip) As IEnumerable(Of ToolStripItem)
        For Each item As ToolStripItem In strip.Items
            Yield item
            If TypeOf item Is ToolStripMenuItem Then
                Dim stack As New Stack(Of ToolStripItem)(CType(item, ToolStripMenuItem).DropDownItems.Cast(Of ToolStripItem)())
                Do While stack.Count > 0
                    Dim child = stack.Pop()
                    Yield child
                    If TypeOf child Is ToolStripMenuItem Then
                        For Each c As ToolStripItem In CType(child, ToolStripMenuItem).DropDownItems
                            stack.Push(c)
                        Next
                    End If
                Loop
            End If
        Next
    End Function

    <Fact>
    Public Sub EveryMenuItemAndToolbarButtonOpensItsForm()
        ' Signing in first puts the admin connection string into the settings that the opened
        ' forms' adapters read.
        TestDatabase.SignIn()
        Dim m As SelroZo.Main = SelroZo.My.MyProject.Forms.Main
        Dim seen As New HashSet(Of String)
        ' Modal dialogs (and the message boxes their Shown handlers show) are noted and closed.
        Using closer As New Timer With {.Interval = 200}
            ' Every 200 ms, each open modal form is recorded by its type name and given Cancel.
            ' That ends its ShowDialog, so PerformClick returns and the loop can click the next
            ' item.
            AddHandler closer.Tick, Sub()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(d) d.Modal).ToList()
                                            seen.Add(f.GetType().Name)
                                            f.DialogResult = DialogResult.Cancel
                                        Next
                                    End Sub
            closer.Start()
            ' The item list is built before any click, so items that a handler adds or removes
            ' cannot disturb the enumeration. Items named Exit… are skipped because they would end
            ' the program.
            For Each item In Items(m.MenuStrip).Concat(Items(m.ToolStrip)).ToList()
                If Not item.Name.StartsWith("Exit") Then item.PerformClick()
                ' Lets the clicked item's form load and lets the timer tick before the next click.
                Application.DoEvents()
            Next
        End Using
        ' Non-modal forms stay open as MDI children of Main and are counted only after every click
        ' has run.
        For Each child As Form In m.MdiChildren
            seen.Add(child.GetType().Name)
        Next
        Try
            ' Asserts on the whole set of unseen names, so a failure lists every missing form at
            ' once.
            Assert.Empty(Opened.Where(Function(name) Not seen.Contains(name)))
            Assert.Equal(FormWindowState.Maximized, SelroZo.My.MyProject.Forms.ContractsForm.WindowState)
        Finally
            ' Closing the children in Finally keeps them from carrying over into later tests that
            ' use Main's default instance.
            For Each child As Form In m.MdiChildren
                child.Close()
            Next
        End Try
    End Sub
End Class
