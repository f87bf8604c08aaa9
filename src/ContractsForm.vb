' Windows Forms screen for viewing, editing and saving installment contract rows held in a typed
' dataset, which is filled at load together with a header table, a settings table and many lookup
' tables. Provider and branch codes are kept in form fields, the provider code read from a
' settings row at load and the branch code picked through a dialog. Toolbar buttons write these
' codes into the current grid row, and they reach the database only when the save button runs
' UpdateAll. Two search buttons move the binding source position by exact match on a subject or
' contract number field. Two other buttons run SQL straight on a MySQL connection: one empties the
' contract table, the other rebuilds lanlafen_loanplus with a balance and an amortization count
' for each contract, driving a progress bar on Main and a cancel flag that the Cancel button sets
' while DoEvents lets clicks through.
Partial Public Class ContractsForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents FindTextToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    ''' <summary>
    ''' Header dataset; its binding source's current row supplies the FileReferenceDate used as the
    ''' balance cut-off in the loans update.
    ''' </summary>
    Friend WithEvents Lanlafen_headerDataSet As SelroZo.lanlafen_headerDataSet
    Friend WithEvents Lanlafen_headerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_headerTableAdapter As SelroZo.lanlafen_headerDataSetTableAdapters.lanlafen_headerTableAdapter
    Friend WithEvents UpdateLoansBalToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Shown only while the loans update runs, and the only writer of the cancel flag.
    ''' </summary>
    Friend WithEvents CancelToolStripButton As System.Windows.Forms.ToolStripButton

    ''' <summary>
    ''' Read once from the current settings row at load; SetProvCode copies it into the current
    ''' contract row.
    ''' </summary>
    Private msSetProviderCode As String
    ''' <summary>
    ''' Starts empty on every load and changes only when the branch dialog closes with OK.
    ''' </summary>
    Private msSetBranchCode As String
    ''' <summary>
    ''' Cleared at the start of each loans update and read at the top of every loop pass; it stays
    ''' True after a confirmed cancel so the final message reports the run as incomplete.
    ''' </summary>
    Private mbCancelProcess As Boolean    'flag, process cancelled

    ''' <summary>
    ''' Commits pending edits and then sends every insert, update and delete in InsContractsDataSet
    ''' through TableAdapterManager; the lookup, header and settings datasets are never saved here.
    ''' </summary>
    Private Sub Lanlafen_inscontractBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_inscontractBindingNavigatorSaveItem.Click
        ' Validate and the grid's EndEdit commit the cell being edited (Validate alone does nothing
        ' under Mono), and the binding source's EndEdit pushes the current row into the DataTable.
        ' Without them, the last edit would be missed by UpdateAll.
        Me.Validate()
        Try
            Me.Lanlafen_inscontractDataGridView.EndEdit()

            Me.Lanlafen_inscontractBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.InsContractsDataSet)
        Catch ex As Exception
            ' On failure the success message is skipped, and changes that were not accepted stay
            ' pending in the dataset, so a later save can try them again.
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub ContractsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before any Fill, so it prepares the grid while the contract table is still empty.
        ShowLookupDescriptions(Me.Lanlafen_inscontractDataGridView)

        ' The header must be loaded before the loans update, which reads its current row.
        Me.Lanlafen_headerTableAdapter.Fill(Me.Lanlafen_headerDataSet.lanlafen_header)

        Me.Lanlafen_cn_guaranteecustomertypeTableAdapter.Fill(Me.CNGteeCustTypeLookupDataSet.lanlafen_cn_guaranteecustomertype)
        Me.Lanlafen_cn_guaranteesTableAdapter.Fill(Me.CNGteeTypeLookupDataSet.lanlafen_cn_guarantees)
        Me.Lanlafen_ci_newusedTableAdapter.Fill(Me.CINewUsedLookupDataSet.lanlafen_ci_newused)
        Me.Lanlafen_ci_goodtypeTableAdapter.Fill(Me.CIGoodTypeLookupDataSet.lanlafen_ci_goodtype)
        Me.Lanlafen_ci_overduedaysTableAdapter.Fill(Me.CIOverdueDaysLookupDataSet.lanlafen_ci_overduedays)
        Me.Lanlafen_ci_paymentmethodTableAdapter.Fill(Me.CIPaymentMethodLookupDataSet.lanlafen_ci_paymentmethod)
        Me.Lanlafen_ci_paymentperiodicityTableAdapter.Fill(Me.CIPaymentPeriodLookupDataSet.lanlafen_ci_paymentperiodicity)
        Me.Lanlafen_cn_creditpurposeTableAdapter.Fill(Me.CNCreditPurposeLookupDataSet.lanlafen_cn_creditpurpose)
        Me.Lanlafen_ci_transactiontypeTableAdapter.Fill(Me.CITransTypeLookupDataSet.lanlafen_ci_transactiontype)
        Me.Lanlafen_id_yesnoTableAdapter.Fill(Me.YesNoLookupDataSet.lanlafen_id_yesno)
        Me.Lanlafen_ci_reorgcreditTableAdapter.Fill(Me.CIReorgCreditLookupDataSet.lanlafen_ci_reorgcredit)
        Me.Lanlafen_id_currencyTableAdapter.Fill(Me.CurrencyLookupDataSet.lanlafen_id_currency)
        Me.Lanlafen_ci_contractstatusTableAdapter.Fill(Me.CIContractStatusLookupDataSet.lanlafen_ci_contractstatus)
        Me.Lanlafen_ci_contractphaseTableAdapter.Fill(Me.CIContractPhaseLookupDataSet.lanlafen_ci_contractphase)
        Me.Lanlafen_ci_installmentcontracttypeTableAdapter.Fill(Me.CIInstConTypeLookupDataSet.lanlafen_ci_installmentcontracttype)
        Me.Lanlafen_ci_roleTableAdapter.Fill(Me.CIRoleLookupDataSet.lanlafen_ci_role)
        ' Settings are filled before the provider code is read from SelProviderCodeBindingSource
        ' below.
        Me.Lanlafen_settingsTableAdapter.Fill(Me.Lanlafen_settings_pcDataSet.lanlafen_settings)

        Me.Lanlafen_inscontractTableAdapter.Fill(Me.InsContractsDataSet.lanlafen_inscontract)

        ' Takes whichever settings row that binding source has as current; the Try below guards
        ' only the read of the value.
        Dim SelProviderCodeRow As lanlafen_settings_pcDataSet.lanlafen_settingsRow = CType((SelProviderCodeBindingSource.Current), DataRowView).Row
        msSetProviderCode = ""
        Try
            ' The typed row property throws when the column is null, and that case falls back to
            ' an empty provider code.
            msSetProviderCode = SelProviderCodeRow.lanlafen_set_value
        Catch ex As Exception
            msSetProviderCode = ""
        End Try
        ProviderCodeLabel.Text = "Provider Code:  " + msSetProviderCode

        msSetBranchCode = ""
        BranchCodeLabel.Text = "Branch Code:  " + msSetBranchCode

        ' Lets the label changes paint before the form finishes loading.
        Application.DoEvents()
    End Sub


    Private Sub Lanlafen_inscontractDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_inscontractDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Having a handler stops the grid from showing its default error dialog for a cell value it
    ''' cannot format or parse.
    ''' </summary>
    Private Sub Lanlafen_inscontractDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_inscontractDataGridView.DataError
        'ignore errors
        e.Cancel = True

    End Sub


    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The dialog opens with the branch code that is current now; Cancel or closing it keeps the
    ''' old code, and the label is refreshed either way.
    ''' </summary>
    Private Sub SelBranchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelBranchToolStripButton.Click
        'used to set Branch code for a selected contract.
        Dim SelBranchDlg As New SelBranchCodeDialog
        'set properties
        SelBranchDlg.CurrentBranchCode = msSetBranchCode
        Dim Response As DialogResult = SelBranchDlg.ShowDialog(Me)
        If Response = Windows.Forms.DialogResult.OK Then
            'save selected values
            msSetBranchCode = SelBranchDlg.CurrentBranchCode
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        SelBranchDlg.Dispose()
        BranchCodeLabel.Text = "Branch Code:  " + msSetBranchCode
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Writes to the column at index 14 by position, so reordering the grid columns changes which
    ''' field gets the branch code; the value is stored only when Save is clicked.
    ''' </summary>
    Private Sub SetBranchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBranchToolStripButton.Click
        'sets Branch Code for Selected Contract
        Lanlafen_inscontractDataGridView.CurrentRow.Cells(14).Value = msSetBranchCode
    End Sub

    ''' <summary>
    ''' Columns 12 and 13 are addressed by position like the branch column; the fixed text and the
    ''' provider code stay in the grid until the next save.
    ''' </summary>
    Private Sub SetProvCodeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetProvCodeToolStripButton.Click
        'sets Provider Code and Provider for selected contract
        Lanlafen_inscontractDataGridView.CurrentRow.Cells(12).Value = "CI"
        Lanlafen_inscontractDataGridView.CurrentRow.Cells(13).Value = msSetProviderCode

    End Sub

    Private Sub ContractsForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ''set focus on DataGridView
        Lanlafen_inscontractDataGridView.Focus()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Exact-match search on the ProvSubjectNo property. The typed text is trimmed first, so "  123
    ''' " looks for "123", and an empty box or an empty list does nothing.
    ''' </summary>
    Private Sub FindToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripButton.Click
        'Manually find a specific Subject No
        Dim sFindText As String = ""
        Dim iRecNo As Integer = 0
        Dim iSavedRecNo As Integer = 0
        Dim sFindField As String = ""

        sFindText = FindTextToolStripTextBox.Text.Trim
        If sFindText = "" Then Exit Sub
        If Lanlafen_inscontractBindingSource.Count = 0 Then Exit Sub

        sFindField = "ProvSubjectNo"

        iSavedRecNo = Lanlafen_inscontractBindingSource.Position
        ' BindingSource.Find returns the list index of the first match or -1.
        iRecNo = Lanlafen_inscontractBindingSource.Find(sFindField, sFindText)

        If iRecNo <> -1 Then
            Lanlafen_inscontractBindingSource.Position = iRecNo
        Else
            ' With no match the saved position is set again, so the current row stays the same.
            Lanlafen_inscontractBindingSource.Position = iSavedRecNo
        End If
        Application.DoEvents()
    End Sub

    Private Sub FindTextToolStripTextBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindTextToolStripTextBox.Click

    End Sub

    ''' <summary>
    ''' Enter runs only the subject number search; the contract number search can only be started
    ''' from its own button.
    ''' </summary>
    Private Sub FindTextToolStripTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FindTextToolStripTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            FindToolStripButton_Click(sender, e)
        End If

    End Sub


    ''' <summary>
    ''' Empties lanlafen_inscontract on the server, bypassing the dataset, after an admin password
    ''' dialog and a confirmation whose default button is Cancel.
    ''' </summary>
    Private Sub DeleteAllToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAllToolStripButton.Click
        'Delete ALL Records in Table
        Dim oMysqlconn As MySql.Data.MySqlClient.MySqlConnection
        Dim oMysqlcmd As MySql.Data.MySqlClient.MySqlCommand
        Dim sSQLcmd As String


        ' GetAdminPasswordDialog is the form's default instance, so its DialogResult property
        ' still holds the result after ShowDialog returns.
        GetAdminPasswordDialog.ShowDialog(Me)

        If (GetAdminPasswordDialog.DialogResult = System.Windows.Forms.DialogResult.Cancel) Then
            Exit Sub
        End If
        If MsgBox("Are you sure you want to DELETE ALL Records?" + vbNewLine + vbNewLine + _
          "Click OK to continue...", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        oMysqlconn = New MySql.Data.MySqlClient.MySqlConnection

        oMysqlconn.ConnectionString = My.Settings.citrussldbConnectionString

        oMysqlconn.Open()

        'DELETE AL RECORDS
        sSQLcmd = "TRUNCATE TABLE lanlafen_inscontract"
        oMysqlcmd = New MySql.Data.MySqlClient.MySqlCommand(sSQLcmd, oMysqlconn)
        Try
            oMysqlcmd.ExecuteNonQuery()
        Catch myerror As MySql.Data.MySqlClient.MySqlException

        End Try

        oMysqlconn.Close()

        ' Reloading makes the grid show what the table holds after the truncate.
        Me.Lanlafen_inscontractTableAdapter.Fill(Me.InsContractsDataSet.lanlafen_inscontract)
        Lanlafen_inscontractDataGridView.Refresh()
        Application.DoEvents()
        Lanlafen_inscontractDataGridView.Focus()
    End Sub

    ''' <summary>
    ''' Works the same way as the subject search but matches on ProvContractNo; Enter in the text
    ''' box does not start this search.
    ''' </summary>
    Private Sub FindContractNoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindContractNoToolStripButton.Click
        'Manually find a specific Contract No
        Dim sFindText As String = ""
        Dim iRecNo As Integer = 0
        Dim iSavedRecNo As Integer = 0
        Dim sFindField As String = ""

        sFindText = FindTextToolStripTextBox.Text.Trim
        If sFindText = "" Then Exit Sub
        If Lanlafen_inscontractBindingSource.Count = 0 Then Exit Sub

        sFindField = "ProvContractNo"

        iSavedRecNo = Lanlafen_inscontractBindingSource.Position
        iRecNo = Lanlafen_inscontractBindingSource.Find(sFindField, sFindText)

        If iRecNo <> -1 Then
            Lanlafen_inscontractBindingSource.Position = iRecNo
        Else
            Lanlafen_inscontractBindingSource.Position = iSavedRecNo
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Rebuilds lanlafen_loanplus with one row for each contract in the binding source, in list
    ''' order, holding that loan's balance as at the header date and its amortization count.
    ''' </summary>
    Private Sub UpdateLoansBalToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateLoansBalToolStripButton.Click
        'Update All Loans, Ref. Date and Outstanding Balances as at Latest Report Date
        If MsgBox("This will Update All Loans on Contract Ref. Date and Outstanding Balances" + vbNewLine + vbNewLine + _
          "Click OK to continue...", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation) = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        Dim oMySqlCmdDel As MySql.Data.MySqlClient.MySqlCommand
        Dim oMySqlCmdPopulate As MySql.Data.MySqlClient.MySqlCommand
        Dim oMySqlCmdCountAmort As MySql.Data.MySqlClient.MySqlCommand
        Dim oMySqlCmdSumBalance As MySql.Data.MySqlClient.MySqlCommand
        Dim oMysqlconn As MySql.Data.MySqlClient.MySqlConnection
        Dim oHeaderRow As lanlafen_headerDataSet.lanlafen_headerRow
        Dim sSQLcmd As String
        Dim dLoanBalDate As Date
        Dim iRecCount As Integer = 0
        Dim iProgCnt As Integer
        Dim iAmortCount As Integer
        Dim dLoanBalance As Double
        Dim sErrMsg As String


        'Disable Update Loans Button
        UpdateLoansBalToolStripButton.Enabled = False

        'Make Separator on Toolstrip visible 
        ToolStripSeparator1.Visible = True

        'Make Progress Bar Visible 
        Main.AppProgressBar.Visible = True

        'Make Cancel button visible
        CancelToolStripButton.Visible = True

        'Disable Close Button
        CloseToolStripButton.Enabled = False


        'Get Header Report Date
        oHeaderRow = CType((Lanlafen_headerBindingSource.Current), DataRowView).Row
        ' This date is the upper bound on doc_date in the balance query, and it is the same for
        ' every contract.
        dLoanBalDate = oHeaderRow.FileReferenceDate

        'Does Export Table Loan Plus
        oMysqlconn = New MySql.Data.MySqlClient.MySqlConnection
        oMysqlconn.ConnectionString = My.Settings.citrussldbConnectionString
        oMysqlconn.Open()

        'Delete All Records
        sSQLcmd = "TRUNCATE TABLE lanlafen_loanplus"
        ' lanlafen_loanplus is rebuilt from empty on every run, so it only ever holds rows from the
        ' latest run. Cancelling part way leaves only the contracts processed so far. A failed
        ' truncate is shown and stops the update, as the inserts would add to the old rows.
        oMySqlCmdDel = New MySql.Data.MySqlClient.MySqlCommand(sSQLcmd, oMysqlconn)
        Try
            oMySqlCmdDel.ExecuteNonQuery()
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MsgBox(myerror.Message)
            oMysqlconn.Close()
            ToolStripSeparator1.Visible = False
            Main.AppProgressBar.Visible = False
            UpdateLoansBalToolStripButton.Enabled = True
            CancelToolStripButton.Visible = False
            CloseToolStripButton.Enabled = True
            Exit Sub
        End Try

        'Loan Plus Count Amortization
        sSQLcmd = "SELECT COUNT(*) as AmortCount FROM amort WHERE idloan = @idloan"
        ' Each command is built once with typed parameters and reused for every contract, only the
        ' values changing on each pass.
        oMySqlCmdCountAmort = New MySql.Data.MySqlClient.MySqlCommand(sSQLcmd, oMysqlconn)
        oMySqlCmdCountAmort.Parameters.Add("@idloan", MySql.Data.MySqlClient.MySqlDbType.Int32)

        'Loan Plus Sum Balance (Net Loan Balance - GL4.{1362-01}) as at Report Date (Dr - Cr)
        '                       The following assume Accepted Currency is Philippine Peso, else
        '                       Need complex logic. to check if amount is Peso equivalent)

        sSQLcmd = "SELECT (sum(debit) - sum(credit)) as LoanBal " + _
                    "FROM trandet td LEFT JOIN tran t " + _
                    "ON td.idtran=t.idtran " + _
                    "LEFT JOIN trandet_loan tl " + _
                    "ON td.idtrandet=tl.idtrandet " + _
                    "WHERE tl.idloan = @idloan " + _
                    "AND td.idgl4 = @idgl4 " + _
                    "AND t.posted AND NOT t.cancelled " + _
                    "AND t.doc_date <= @LoanBalDate"
        oMySqlCmdSumBalance = New MySql.Data.MySqlClient.MySqlCommand(sSQLcmd, oMysqlconn)
        oMySqlCmdSumBalance.Parameters.Add("@idloan", MySql.Data.MySqlClient.MySqlDbType.Int32)
        oMySqlCmdSumBalance.Parameters.Add("@idgl4", MySql.Data.MySqlClient.MySqlDbType.Int32)
        oMySqlCmdSumBalance.Parameters.Add("@LoanBalDate", MySql.Data.MySqlClient.MySqlDbType.Date)

        'Insert new records
        sSQLcmd = "INSERT INTO lanlafen_loanplus " + _
                  "(idloan, loan_balance, amort_count) VALUES " + _
                  "(@idloan, @loan_balance, @amort_count)"

        oMySqlCmdPopulate = New MySql.Data.MySqlClient.MySqlCommand(sSQLcmd, oMysqlconn)
        oMySqlCmdPopulate.Parameters.Add("@idloan", MySql.Data.MySqlClient.MySqlDbType.Int32)
        oMySqlCmdPopulate.Parameters.Add("@loan_balance", MySql.Data.MySqlClient.MySqlDbType.Decimal)
        oMySqlCmdPopulate.Parameters.Add("@amort_count", MySql.Data.MySqlClient.MySqlDbType.Int32)

        ''hide datagrid for faster processing
        Lanlafen_inscontractDataGridView.Visible = False
        Application.DoEvents()

        Lanlafen_inscontractBindingSource.MoveFirst()

        ' With zero contracts the loop body never runs, so the division below never sees a zero
        ' count.
        iRecCount = Lanlafen_inscontractBindingSource.Count
        iProgCnt = 0
        Main.AppStatusLabel.Text = ""
        Main.AppProgressBar.Value = 0
        sErrMsg = ""
        iAmortCount = 0
        dLoanBalance = 0
        mbCancelProcess = False

        Try
        For iRec As Integer = 1 To iRecCount
            ' Percent done is shown before the row is processed; with 3 contracts the passes show
            ' 33, 66 and 100.
            iProgCnt = CInt(Int(iRec / iRecCount * 100))
            Main.AppStatusLabel.Text = "Updating Loans...  " & iProgCnt & "%"
            ' The step is the gap to the target, so PerformStep lands exactly on it; going from 33
            ' to 66 sets a step of 33, and a gap of 0 leaves the bar where it is.
            Main.AppProgressBar.Step = iProgCnt - Main.AppProgressBar.Value
            Main.AppProgressBar.PerformStep()
            ' Lets the Cancel click run, so the flag can be set between contracts.
            My.Application.DoEvents()

            If mbCancelProcess = True Then
                If (MsgBox("Cancel Update Loans process?", MsgBoxStyle.YesNo + MsgBoxStyle.Question _
                    + MsgBoxStyle.DefaultButton2)) = MsgBoxResult.Yes Then

                    ' Leaving with the flag still True makes the final message report an
                    ' incomplete run; answering No clears the flag and carries on.
                    Exit For
                End If
                mbCancelProcess = False
            End If


            ' The binding source's Current advances through MoveFirst and MoveNext, so each pass
            ' reads the next contract.
            Dim contractRow As InsContractsDataSet.lanlafen_inscontractRow = CType((Lanlafen_inscontractBindingSource.Current), DataRowView).Row


            iAmortCount = 0
            oMySqlCmdCountAmort.Parameters("@idloan").Value = contractRow.idloan
            Try
                ' COUNT(*) comes back as a 64-bit value and CInt narrows it. A value that is not a
                ' number counts as zero amortizations; a failed query stops the update.
                iAmortCount = CInt(oMySqlCmdCountAmort.ExecuteScalar)

            Catch ex As InvalidCastException
                iAmortCount = 0
            End Try
            If iAmortCount > 0 Then
                ' The stored count is one less than the amort rows found, with zero kept as zero;
                ' for example 12 rows are stored as 11.
                iAmortCount = iAmortCount - 1
            End If
            dLoanBalance = 0
            oMySqlCmdSumBalance.Parameters("@idloan").Value = contractRow.idloan
            oMySqlCmdSumBalance.Parameters("@idgl4").Value = contractRow.idgl4
            oMySqlCmdSumBalance.Parameters("@LoanBalDate").Value = dLoanBalDate

            Try
                ' With no matching rows SUM yields NULL, ExecuteScalar returns DBNull, CDbl throws
                ' InvalidCastException, and the balance becomes 0.
                dLoanBalance = CDbl(oMySqlCmdSumBalance.ExecuteScalar)
            Catch ex As InvalidCastException
                dLoanBalance = 0
            End Try

            oMySqlCmdPopulate.Parameters("@idloan").Value = contractRow.idloan
            oMySqlCmdPopulate.Parameters("@loan_balance").Value = dLoanBalance
            oMySqlCmdPopulate.Parameters("@amort_count").Value = iAmortCount
            Try
                oMySqlCmdPopulate.ExecuteNonQuery()
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                ' A failed insert is shown and the loop moves on to the next contract; the saved
                ' message marks the run as incomplete.
                sErrMsg = myerror.Message
                MsgBox(myerror.Message)
            End Try
            Lanlafen_inscontractBindingSource.MoveNext()

        Next
        Catch ex As Exception
            ' Any other exception, such as a failed count or balance query, ends the whole loop,
            ' and the rows inserted so far stay in the table.
            sErrMsg = ex.Message
            MsgBox(ex.Message)
        End Try
        oMysqlconn.Close()

        'show DataGridView
        Lanlafen_inscontractDataGridView.Visible = True
        Application.DoEvents()

        ' Either a confirmed cancel or any recorded error selects the incomplete message.
        If mbCancelProcess Or sErrMsg <> "" Then
            MsgBox("Loans update did not complete. Some loans were not updated.", MsgBoxStyle.Exclamation)
        Else
            MsgBox("Loans updated successfully!", MsgBoxStyle.Information)
        End If
        ToolStripSeparator1.Visible = False
        Main.AppStatusLabel.Text = "Ready"
        Main.AppProgressBar.Visible = False

        'Enable Update Loans Button
        UpdateLoansBalToolStripButton.Enabled = True

        'Hide Cancel Button
        CancelToolStripButton.Visible = False

        'Enable Close Button
        CloseToolStripButton.Enabled = True

        Application.DoEvents()

        ' Reloads the contract table from the database, which also moves the grid off the last row
        ' the loop reached.
        Me.Lanlafen_inscontractTableAdapter.Fill(Me.InsContractsDataSet.lanlafen_inscontract)
        Lanlafen_inscontractDataGridView.Refresh()
        Application.DoEvents()
    End Sub


    ''' <summary>
    ''' The flag only takes effect when the loop next checks it after DoEvents, and the user is
    ''' still asked to confirm there.
    ''' </summary>
    Private Sub CancelToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelToolStripButton.Click
        mbCancelProcess = True
    End Sub


End Class
