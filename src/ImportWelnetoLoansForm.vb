''' <summary>
''' Import Welneto Loans into LANLAFEN installment contracts
''' </summary>
Public Class ImportWelnetoLoansForm

    ''' <summary>
    ''' Set only by the Cancel button and read by the ImportLoans loop once per loan, after
    ''' DoEvents.
    ''' </summary>
    Private mbCancelProcess As Boolean    'flag, process cancelled

    ''' <summary>
    ''' The loan-type mapping loaded here is what ImportLoans searches for each loan's contract
    ''' type.
    ''' </summary>
    Private Sub ImportWelnetoLoansForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_loantypesTableAdapter.Fill(Me.SetupLoanTypesNewDataSet.lanlafen_loantypes)
        Me.LoanTableAdapter.Fill(Me.WelnetoLoansDataSet.loan)
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
        Application.DoEvents()
    End Sub

    Private Sub LoanTypesToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoanTypesToolStripButton.Click
        'Map Welneto loan accounts to installment contract types, then reload the mapping
        Dim LoanTypesDlg As New SetupLoanTypesNewDialog
        ' ShowDialog blocks until the dialog closes. A form shown this way is not disposed on
        ' closing, hence the explicit Dispose.
        LoanTypesDlg.ShowDialog()
        LoanTypesDlg.Dispose()
        ' Reloading here lets the next import use mappings changed in the dialog.
        Me.Lanlafen_loantypesTableAdapter.Fill(Me.SetupLoanTypesNewDataSet.lanlafen_loantypes)
    End Sub

    Private Sub ImportLoansToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportLoansToolStripButton.Click
        'Import all loans listed in the grid
        Dim oLoanRows As New List(Of WelnetoLoansDataSet.loanRow)
        ' Goes through the binding source's list, so loans come in the order and filtering the
        ' grid shows.
        For Each oRowView As DataRowView In LoanBindingSource
            oLoanRows.Add(CType(oRowView.Row, WelnetoLoansDataSet.loanRow))
        Next
        ImportLoans(oLoanRows)
    End Sub

    Private Sub ImpSelOnlyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpSelOnlyToolStripButton.Click
        'Import only the loans whose rows have a selected cell
        Dim oLoanRows As New List(Of WelnetoLoansDataSet.loanRow)
        Dim oLoanRow As WelnetoLoansDataSet.loanRow
        For Each oCell As DataGridViewCell In LoanDataGridView.SelectedCells
            oLoanRow = CType(CType(oCell.OwningRow.DataBoundItem, DataRowView).Row, WelnetoLoansDataSet.loanRow)
            ' One loan can have several selected cells; Contains keeps it to a single entry, so it
            ' is imported once.
            If Not oLoanRows.Contains(oLoanRow) Then oLoanRows.Add(oLoanRow)
        Next
        ImportLoans(oLoanRows)
    End Sub

    Private Sub CancelToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelToolStripButton.Click
        mbCancelProcess = True
    End Sub

    ''' <summary>
    ''' Writes one lanlafen_inscontract row per loan: the loan, its client and its GL account,
    ''' with the installment contract type mapped to the GL account in lanlafen_loantypes.
    ''' </summary>
    Private Sub ImportLoans(ByVal oLoanRows As List(Of WelnetoLoansDataSet.loanRow))
        ' The table adapter and dataset last for this call only. Update accepts each saved row, so
        ' the next Update sends only the newly added contract.
        Dim oInsContractsDataSet As New InsContractsDataSet
        Dim oInsContractTableAdapter As New InsContractsDataSetTableAdapters.lanlafen_inscontractTableAdapter
        Dim oContract As InsContractsDataSet.lanlafen_inscontractRow
        Dim oLoanTypes() As DataRow
        ' With an empty list the loop never runs, so no division by zero occurs and the message
        ' reports 0 loans.
        Dim iRecCount As Integer = oLoanRows.Count
        Dim iProgCnt As Integer
        Dim iImported As Integer = 0

        ImportLoansToolStripButton.Enabled = False
        ImpSelOnlyToolStripButton.Enabled = False
        LoanTypesToolStripButton.Enabled = False
        CloseToolStripButton.Enabled = False
        ToolStripSeparator1.Visible = True
        CancelToolStripButton.Visible = True
        Main.AppProgressBar.Value = 0
        Main.AppProgressBar.Visible = True
        mbCancelProcess = False

        For Each oLoan As WelnetoLoansDataSet.loanRow In oLoanRows
            iProgCnt = CInt(Int((iImported + 1) / iRecCount * 100))
            Main.AppStatusLabel.Text = "Importing Loans...  " & iProgCnt & "%"
            ' Step is set to the gap from the current value, so PerformStep lands exactly on
            ' iProgCnt: with 3 loans, steps of 33, 33 and 34.
            Main.AppProgressBar.Step = iProgCnt - Main.AppProgressBar.Value
            Main.AppProgressBar.PerformStep()
            My.Application.DoEvents()

            ' DoEvents just above lets the Cancel click be seen here. Answering No clears the flag
            ' and goes on with this loan.
            If mbCancelProcess = True Then
                If (MsgBox("Cancel Import Loans process?", MsgBoxStyle.YesNo + MsgBoxStyle.Question _
                    + MsgBoxStyle.DefaultButton2)) = MsgBoxResult.Yes Then

                    Exit For
                End If
                mbCancelProcess = False
            End If

            oContract = oInsContractsDataSet.lanlafen_inscontract.Newcisa_inscontractRow()
            oContract.idloan = oLoan.idloan
            oContract.idclient = oLoan.idclient
            ' The optional loan fields are copied only when present, since a typed row throws when
            ' a null column is read. idloan, idclient and idgl4 are read without a check.
            If Not oLoan.IsClientCodeNull Then oContract.client_code = oLoan.ClientCode
            If Not oLoan.IsClientNameNull Then oContract.client_name = oLoan.ClientName
            oContract.idgl4 = oLoan.idgl4
            If Not oLoan.IsGLAccountCodeNull Then oContract.loan_gl4_code = oLoan.GLAccountCode
            If Not oLoan.IsGLAccountSNameNull Then oContract.loan_short_name = oLoan.GLAccountSName
            ' Only mappings for this GL account that carry a contract type match. The first match
            ' is used; with none, the contract keeps no type.
            oLoanTypes = SetupLoanTypesNewDataSet.lanlafen_loantypes.Select("idgl4 = " & oLoan.idgl4 & " AND idinstallmentcontracttype IS NOT NULL")
            If oLoanTypes.Length > 0 Then
                oContract.idinstallmentcontracttype = oLoanTypes(0)("idinstallmentcontracttype")
            End If
            oInsContractsDataSet.lanlafen_inscontract.Addcisa_inscontractRow(oContract)
            ' Each contract is written as soon as it is built, so the loans done before a cancel
            ' remain stored.
            oInsContractTableAdapter.Update(oInsContractsDataSet.lanlafen_inscontract)
            iImported = iImported + 1
        Next

        ' iImported counts only the loans saved before a cancel, and the message appears before
        ' the buttons are enabled again.
        MsgBox(iImported & " Loans imported successfully!", MsgBoxStyle.Information)
        ToolStripSeparator1.Visible = False
        CancelToolStripButton.Visible = False
        Main.AppStatusLabel.Text = "Ready"
        Main.AppProgressBar.Visible = False
        ImportLoansToolStripButton.Enabled = True
        ImpSelOnlyToolStripButton.Enabled = True
        LoanTypesToolStripButton.Enabled = True
        CloseToolStripButton.Enabled = True
        Application.DoEvents()
    End Sub

End Class
