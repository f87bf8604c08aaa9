' Gates the main MDI window behind a license check and a database login, then opens each
' lookup-table setup form as an MDI child from its menu item. Main_Shown runs once when the window
' first appears: it seeds license settings on first run, sends the user to the activation dialog
' while the license is not activated or has expired, then loops on the login dialog until a MySQL
' connection opens for an open, unblocked admin user. The menu handlers all follow one pattern and
' share no state beyond this form, which serves as their MDI parent.
Imports MySql

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private Sub Main_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim vSQLString As String
        ' One connection object serves every login attempt; its ConnectionString is reassigned on
        ' each pass while the connection is closed.
        Dim DBConnection As New MySql.Data.MySqlClient.MySqlConnection
        Dim datCurrent As Date
        Dim datNow As Date
        Dim datExpired As Date
        Dim vAccountNum As String
        Dim vAppCode As String
        Dim vAppName As String
        Dim vInstallDate As String
        Dim vExpirationDate As String
        Dim vLicenseStatus As String
        Dim vCoopName As String
        Dim vComputerName As String
        Dim vUserName As String
        Dim iCreate As Integer = 0
        Dim iPurgeTable As Integer = 1
        Dim iPurgeImportTable As Integer = 0

        ' The toolbar stays disabled through the license checks so no form can be opened before
        ' activation; DoEvents repaints it in its disabled state before any modal dialog appears.
        ToolStrip.Enabled = False
        Application.DoEvents()

        'for first time setup only
        If My.Settings.InstallationDate = "" Then
            ' An empty InstallationDate marks a first run, so every license field is reset and
            ' saved together here, and later runs skip this block.
            datCurrent = Now
            ' Builds a digits-only stamp in month, day, year, hour, minute, second order; Format
            ' with "00" pads single digits and leaves the four-digit year whole, so 9 hours
            ' becomes "09" and the stamp is 14 characters.
            vInstallDate = Format(datCurrent.Month, "00") & Format(datCurrent.Day, "00") & Format(datCurrent.Year, "00") & Format(datCurrent.Hour, "00") & Format(datCurrent.Minute, "00") & Format(datCurrent.Second, "00")
            vAccountNum = ""
            vCoopName = ""
            vUserName = Environment.UserName
            vComputerName = Environment.MachineName
            vAppCode = "CISADATAMANAGER"
            vExpirationDate = ""
            vLicenseStatus = ""
            My.Settings.AccountNumber = vAccountNum
            My.Settings.CoopName = vCoopName
            My.Settings.UserName = vUserName
            My.Settings.ComputerName = vComputerName
            My.Settings.AppCode = vAppCode
            My.Settings.InstallationDate = vInstallDate
            My.Settings.ExpirationDate = vExpirationDate
            My.Settings.LicenseStatus = vLicenseStatus
            My.Settings.Save()
        End If

        ' Only the LicenseStatus value read after the dialog closes decides the outcome; any value
        ' other than "ACTIVATED" ends the process at once through End.
        If My.Settings.LicenseStatus <> "ACTIVATED" Then
            Call ProductActivationDialog.ShowDialog(Me)
            If My.Settings.LicenseStatus <> "ACTIVATED" Then
                End
            End If
        End If

        ' ExpirationDate is read after any activation above, so a date that the dialog saved is
        ' the one checked.
        vExpirationDate = My.Settings.ExpirationDate
        datNow = Now
        vAppName = vExpirationDate
        ' Splits an eight-character month-day-year string into "MM/DD/YYYY" for CDate; an empty
        ' setting becomes "//", which CDate cannot parse, so it raises an exception.
        vAppName = Mid(vAppName, 1, 2) & "/" & Mid(vAppName, 3, 2) & "/" & Mid(vAppName, 5, 4)
        ' A date-only string converts to midnight at the start of that day, so the license counts
        ' as expired from the first moment of the expiry day.
        datExpired = CDate(vAppName)

        ' The comparison uses <=, so reaching that exact midnight already counts as expired.
        If datExpired <= datNow Then
            ' EXPIRED is saved before the dialog opens, so if the process stops during the dialog,
            ' the next launch still fails the check at the top and shows the dialog again.
            My.Settings.LicenseStatus = "EXPIRED"
            My.Settings.Save()
            Call ProductActivationDialog.ShowDialog(Me)
            If My.Settings.LicenseStatus <> "ACTIVATED" Then
                End
            End If
        End If

        ' The toolbar is re-enabled only after both license checks pass; a failure in either ends
        ' the process before this line.
        ToolStrip.Enabled = True
        Application.DoEvents()

        ' Each failed attempt ends in Continue Do, which shows the login dialog again; only a full
        ' pass through the Try block reaches Exit Do, and Cancel ends the process.
        Do
            'start user logon to server
            Call LoginDialog.ShowDialog(Me)
            If LoginDialog.DialogResult = DialogResult.Cancel Then
                End
            End If
            ' A new builder on every pass keeps values from an earlier attempt out of the string.
            Dim vConnBuilder As New MySql.Data.MySqlClient.MySqlConnectionStringBuilder
            vConnBuilder.Server = Trim(LoginDialog.ServerTextBox.Text)
            vConnBuilder.UserID = Trim(LoginDialog.LoginIDTextBox.Text)
            ' The typed password is trimmed and a fixed string is appended before it is used to
            ' connect, so the database password differs from what the user types.
            vConnBuilder.Password = Trim(LoginDialog.PasswordTextBox.Text) & "PASSWORD_SUFFIX_PLACEHOLDER"
            ' PersistSecurityInfo keeps the password inside ConnectionString. That way the run-time
            ' string can open a connection later without asking again.
            vConnBuilder.PersistSecurityInfo = True
            vConnBuilder.Database = "citrussldb"
            vSQLString = vConnBuilder.ConnectionString
            ' Both settings are overwritten on every attempt, even one that then fails. Only the
            ' run-time string, which is never saved, holds the password; the user setting, which
            ' Save writes to the settings file, holds the string without it.
            vConnBuilder.Remove("Password")
            My.Settings.UserDBConnectionString = vConnBuilder.ConnectionString
            My.Settings.RunTimeConnectionString = vSQLString
            ' The connection opens with the citrussldbConnectionString setting, not with
            ' vSQLString directly.
            DBConnection.ConnectionString = My.Settings.citrussldbConnectionString

            ' The label text and wait cursor are painted by DoEvents before Open blocks the UI
            ' thread.
            AppStatusLabel.Text = "Connecting to Database..."
            Me.Cursor = Cursors.WaitCursor
            Application.DoEvents()
            Try
                DBConnection.Open()
                ' ServerName is saved only after the connection actually opens, so a mistyped
                ' server is never stored.
                If DBConnection.State = ConnectionState.Open Then
                    Me.Cursor = Cursors.Default
                    AppStatusLabel.Text = "Ready"
                    My.Settings.ServerName = Trim(LoginDialog.ServerTextBox.Text)
                    My.Settings.Save()

                    '  if connection ok - then start the appplication
                    Me.UsersTableAdapter.Fill(Me.UserLookupDataSet.users, LoginDialog.LoginIDTextBox.Text)
                    ' Fill loads the user rows for the typed login ID; a count of zero means the
                    ' login ID has no matching record.
                    If UsersBindingSource.Count = 0 Then
                        AppStatusLabel.Text = "LoginID has no record!"
                        LoginDialog.LoginIDTextBox.Text = ""
                        LoginDialog.PasswordTextBox.Text = ""
                        DBConnection.Close()
                        Continue Do
                    Else
                        ' Takes the binding source's current row, which after a fresh Fill is the
                        ' first row returned.
                        Dim vUser As UserLookupDataSet.usersRow = CType(CType(Me.UsersBindingSource.Current, DataRowView).Row, UserLookupDataSet.usersRow)
                        ' Checks run in order closed, blocked, then admin; each failure shows its
                        ' reason in the status bar, clears both login fields, closes the
                        ' connection and restarts the loop.
                        If vUser.closed = True Then
                            AppStatusLabel.Text = "Login ID status is closed!"
                            LoginDialog.LoginIDTextBox.Text = ""
                            LoginDialog.PasswordTextBox.Text = ""
                            DBConnection.Close()
                            Continue Do
                        End If
                        If vUser.blocked = True Then
                            AppStatusLabel.Text = "Login ID status is blocked!"
                            LoginDialog.LoginIDTextBox.Text = ""
                            LoginDialog.PasswordTextBox.Text = ""
                            DBConnection.Close()
                            Continue Do
                        End If

                        If vUser.admin = False Then
                            AppStatusLabel.Text = "Login ID has no ADMIN access right!"
                            LoginDialog.LoginIDTextBox.Text = ""
                            LoginDialog.PasswordTextBox.Text = ""
                            DBConnection.Close()
                            Continue Do
                        End If
                        ' Only a user who is neither closed nor blocked and has admin rights
                        ' reaches this assignment.
                        giUserID = vUser.idusers
                    End If

                End If
            Catch myerror As Exception
                ' Open may have failed before the connection left the Closed state, so Close runs
                ' only when there is something to close.
                If DBConnection.State <> ConnectionState.Closed Then
                    DBConnection.Close()
                End If
                Me.Cursor = Cursors.Default
                AppStatusLabel.Text = "Login Failed..."
                ' A message containing "Access denied" gets the short invalid-credentials text;
                ' any other failure shows the exception's own message.
                If InStr(myerror.Message, "Access denied") > 0 Then
                    MsgBox("Failed to connect to database!" & vbCrLf & vbCrLf & "Access denied!  Invalid Login ID/Password.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                Else
                    MsgBox("Failed to connect to database!" & vbCrLf & vbCrLf & "Error details:" & vbCrLf & myerror.Message.ToString, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                End If
                LoginDialog.LoginIDTextBox.Text = ""
                LoginDialog.PasswordTextBox.Text = ""
                Continue Do
            End Try
            ' Reached only when the Try block finishes without hitting any Continue Do.
            Exit Do
        Loop

        ' The connection serves only to validate the login and is closed here; it is not left open
        ' for the forms opened later.
        If DBConnection.State = ConnectionState.Open Then
            DBConnection.Close()
        End If
        Me.Cursor = Cursors.Default
        ' mbFormLoading is cleared only after the license and login steps finish.
        mbFormLoading = False
        AppStatusLabel.Text = "Ready"
        Application.DoEvents()

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Shown modally with this form as owner, so the main window is blocked until the box
        ' closes.
        Call AboutBox.ShowDialog(Me)
    End Sub


    Private Sub ExitToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripButton.Click
        ' Close raises the form's closing events, and End then stops the whole process whether or
        ' not the close went through.
        Me.Close()
        End
    End Sub

    Private Sub TitleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleToolStripMenuItem.Click
        ' MdiParent is set before Show so the form opens inside this window; a click while the
        ' form is already open shows and activates that same form object instead of opening a
        ' second one.
        IDTitleForm.MdiParent = Me
        IDTitleForm.Show()
        IDTitleForm.Activate()
    End Sub

    Private Sub ProviderCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProviderCodeToolStripMenuItem.Click
        ProviderCodeForm.MdiParent = Me
        ProviderCodeForm.Show()
        ProviderCodeForm.Activate()
    End Sub

    Private Sub BranchCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BranchCodeToolStripMenuItem.Click
        BranchCodesForm.MdiParent = Me
        BranchCodesForm.Show()
        BranchCodesForm.Activate()
    End Sub

    Private Sub CountryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountryToolStripMenuItem.Click
        CountryForm.MdiParent = Me
        CountryForm.Show()
        CountryForm.Activate()
        ' The height is set after Show, so it is refreshed on every click; with a client area 700
        ' pixels high, the form becomes 595 pixels tall.
        CountryForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub GenderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenderToolStripMenuItem.Click
        GenderSetupForm.MdiParent = Me
        GenderSetupForm.Show()
        GenderSetupForm.Activate()
    End Sub

    Private Sub CivilStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CivilStatusToolStripMenuItem.Click
        CivilStatusSetupForm.MdiParent = Me
        CivilStatusSetupForm.Show()
        CivilStatusSetupForm.Activate()
    End Sub

    Private Sub IdentificationTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdentificationTypeToolStripMenuItem.Click
        IdenTypeSetupForm.MdiParent = Me
        IdenTypeSetupForm.Show()
        IdenTypeSetupForm.Activate()
    End Sub

    Private Sub OccupationStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OccupationStatusToolStripMenuItem.Click
        OccupStatusSetupForm.MdiParent = Me
        OccupStatusSetupForm.Show()
        OccupStatusSetupForm.Activate()
    End Sub

    Private Sub YesNoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesNoToolStripMenuItem.Click
        IDYesNoSetupForm.MdiParent = Me
        IDYesNoSetupForm.Show()
        IDYesNoSetupForm.Activate()
    End Sub

    Private Sub HouseOwnerLesseeTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HouseOwnerLesseeTypeToolStripMenuItem.Click
        HOLTypeSetupForm.MdiParent = Me
        HOLTypeSetupForm.Show()
        HOLTypeSetupForm.Activate()
    End Sub

    Private Sub IDCardTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IDCardTypeToolStripMenuItem.Click
        IDCardTypeSetupForm.MdiParent = Me
        IDCardTypeSetupForm.Show()
        IDCardTypeSetupForm.Activate()
        ' Follows the same sizing rule as the country form, sized to the main window's client
        ' height minus 105.
        IDCardTypeSetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub AddressTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddressTypeToolStripMenuItem.Click
        AddressTypeSetupForm.MdiParent = Me
        AddressTypeSetupForm.Show()
        AddressTypeSetupForm.Activate()
    End Sub

    Private Sub ContactTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactTypeToolStripMenuItem.Click
        IDContactTypeSetupForm.MdiParent = Me
        IDContactTypeSetupForm.Show()
        IDContactTypeSetupForm.Activate()
    End Sub

    Private Sub AnnualMonthlyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnnualMonthlyToolStripMenuItem.Click
        AnnualMonthlySetupForm.MdiParent = Me
        AnnualMonthlySetupForm.Show()
        AnnualMonthlySetupForm.Activate()
    End Sub

    Private Sub CurrencyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrencyToolStripMenuItem.Click
        CurrencySetupForm.MdiParent = Me
        CurrencySetupForm.Show()
        CurrencySetupForm.Activate()
        ' This height setting tracks the main window's size only at the moment of the click, not
        ' when the main window is later resized.
        CurrencySetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub PSICToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PSICToolStripMenuItem.Click
        PSICSetupForm.MdiParent = Me
        PSICSetupForm.Show()
        PSICSetupForm.Activate()
        PSICSetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub PSOCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PSOCToolStripMenuItem.Click
        PSOCSetupForm.MdiParent = Me
        PSOCSetupForm.Show()
        PSOCSetupForm.Activate()
        PSOCSetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    ''' <summary>
    ''' This Yes/No item opens a different setup form from YesNoToolStripMenuItem; each menu item
    ''' has its own form object.
    ''' </summary>
    Private Sub YesNoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesNoToolStripMenuItem1.Click
        BDYesNoSetupForm.MdiParent = Me
        BDYesNoSetupForm.Show()
        BDYesNoSetupForm.Activate()
    End Sub

    Private Sub LegalFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LegalFormToolStripMenuItem.Click
        BDLegalSetupForm.MdiParent = Me
        BDLegalSetupForm.Show()
        BDLegalSetupForm.Activate()
        ' As with the other tall lists, the height is applied after Activate, so the form is
        ' already visible when it is resized.
        BDLegalSetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub FirmSizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmSizeToolStripMenuItem.Click
        BDFirmSizeSetupForm.MdiParent = Me
        BDFirmSizeSetupForm.Show()
        BDFirmSizeSetupForm.Activate()
    End Sub

    ''' <summary>
    ''' This second address-type item opens BDAddressTypeSetupForm, separate from
    ''' AddressTypeSetupForm opened above.
    ''' </summary>
    Private Sub AddressTypeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddressTypeToolStripMenuItem1.Click
        BDAddressTypeSetupForm.MdiParent = Me
        BDAddressTypeSetupForm.Show()
        BDAddressTypeSetupForm.Activate()
    End Sub

    Private Sub RoleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoleToolStripMenuItem.Click
        CIRoleSetupForm.MdiParent = Me
        CIRoleSetupForm.Show()
        CIRoleSetupForm.Activate()
    End Sub

    Private Sub ContractStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContractStatusToolStripMenuItem.Click
        CIContractStatusSetupForm.MdiParent = Me
        CIContractStatusSetupForm.Show()
        CIContractStatusSetupForm.Activate()
        ' The three contract-status items each open their own form, and each is resized to the
        ' client height minus 105.
        CIContractStatusSetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub ReorganizedCreditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReorganizedCreditToolStripMenuItem.Click
        CIReorgCreditSetupForm.MdiParent = Me
        CIReorgCreditSetupForm.Show()
        CIReorgCreditSetupForm.Activate()
    End Sub

    Private Sub TransactionTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransactionTypeToolStripMenuItem.Click
        CITransTypeSetupForm.MdiParent = Me
        CITransTypeSetupForm.Show()
        CITransTypeSetupForm.Activate()
        ' The resize follows Show and Activate here as well, so the form briefly appears at its
        ' previous height.
        CITransTypeSetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub ContractPhaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContractPhaseToolStripMenuItem.Click
        CIContractPhaseSetupForm.MdiParent = Me
        CIContractPhaseSetupForm.Show()
        CIContractPhaseSetupForm.Activate()
    End Sub

    Private Sub OverdueDaysToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OverdueDaysToolStripMenuItem.Click
        CIOverdueDaysSetupForm.MdiParent = Me
        CIOverdueDaysSetupForm.Show()
        CIOverdueDaysSetupForm.Activate()
    End Sub

    Private Sub NewUsedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewUsedToolStripMenuItem.Click
        CINewUsedSetupForm.MdiParent = Me
        CINewUsedSetupForm.Show()
        CINewUsedSetupForm.Activate()
    End Sub

    Private Sub InstallmentTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstallmentTypeToolStripMenuItem.Click
        CIInstallmentTypeSetupForm.MdiParent = Me
        CIInstallmentTypeSetupForm.Show()
        CIInstallmentTypeSetupForm.Activate()
    End Sub

    Private Sub GoodTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoodTypeToolStripMenuItem.Click
        CIGoodsTypeSetupForm.MdiParent = Me
        CIGoodsTypeSetupForm.Show()
        CIGoodsTypeSetupForm.Activate()
        ' The same client-height-minus-105 rule applies; a client area 500 pixels high gives a
        ' 395-pixel form.
        CIGoodsTypeSetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub InstallmentContractTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstallmentContractTypeToolStripMenuItem.Click
        CIInstConTypeSetupForm.MdiParent = Me
        CIInstConTypeSetupForm.Show()
        CIInstConTypeSetupForm.Activate()
        CIInstConTypeSetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub PaymentMethodToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentMethodToolStripMenuItem.Click
        CIPaymentMethodSetupForm.MdiParent = Me
        CIPaymentMethodSetupForm.Show()
        CIPaymentMethodSetupForm.Activate()
    End Sub

    Private Sub PaymentPeriodicityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentPeriodicityToolStripMenuItem.Click
        CIPaymentPeriodSetupForm.MdiParent = Me
        CIPaymentPeriodSetupForm.Show()
        CIPaymentPeriodSetupForm.Activate()
    End Sub

    Private Sub GuaranteeCustomerTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuaranteeCustomerTypeToolStripMenuItem.Click
        CNGteeCustTypeSetupForm.MdiParent = Me
        CNGteeCustTypeSetupForm.Show()
        CNGteeCustTypeSetupForm.Activate()
    End Sub

    Private Sub GuaranteesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuaranteesToolStripMenuItem.Click
        CNGuaranteesSetupForm.MdiParent = Me
        CNGuaranteesSetupForm.Show()
        CNGuaranteesSetupForm.Activate()
        ' Reassigning MdiParent to the same window on a repeat click leaves the form where it is.
        CNGuaranteesSetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub ContractStatusToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContractStatusToolStripMenuItem1.Click
        CNContractStatusSetupForm.MdiParent = Me
        CNContractStatusSetupForm.Show()
        CNContractStatusSetupForm.Activate()
        ' This handler is for ContractStatusToolStripMenuItem1, not the first contract-status
        ' item; it opens its own form.
        CNContractStatusSetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub CreditPurposeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditPurposeToolStripMenuItem.Click
        CNCreditPurposeSetupForm.MdiParent = Me
        CNCreditPurposeSetupForm.Show()
        CNCreditPurposeSetupForm.Activate()
        CNCreditPurposeSetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub ContractTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContractTypeToolStripMenuItem.Click
        CNContractTypeSetupForm.MdiParent = Me
        CNContractTypeSetupForm.Show()
        CNContractTypeSetupForm.Activate()
    End Sub

    Private Sub ContractStatusToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContractStatusToolStripMenuItem2.Click
        CCContractStatusSetupForm.MdiParent = Me
        CCContractStatusSetupForm.Show()
        CCContractStatusSetupForm.Activate()
        ' This handler is for ContractStatusToolStripMenuItem2 and opens a third, separate
        ' contract-status form.
        CCContractStatusSetupForm.Height = Me.ClientSize.Height - 105
    End Sub

    Private Sub ServicesUtilitiesContractStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServicesUtilitiesContractStatusToolStripMenuItem.Click
        ' As with every handler here, no rights check happens at click time; access rests on the
        ' admin check made during login.
        CCServiceConStatusSetupForm.MdiParent = Me
        CCServiceConStatusSetupForm.Show()
        CCServiceConStatusSetupForm.Activate()
    End Sub

End Class
