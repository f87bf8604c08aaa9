''' <summary>
''' Installment contracts (ContractsForm): Save, Update Balances and Delete All, run through the
''' form's own buttons against the contracts table and the accounting system's loan tables.
''' </summary>
Public Class ContractsTests

    ''' <summary>
    ''' Fixed keys for the test rows; CleanUp deletes everything under them, so they must not match
    ''' real contracts, loans or accounts.
    ''' </summary>
    Private Const ContractNo As String = "ZTC-CONTRACT"
    Private Const LoanId As Integer = 970701
    Private Const Gl4Id As Integer = 9707

    ''' <summary>
    ''' Dialogs the timer had to cancel because its queue was empty; Answer sets it back to 0.
    ''' </summary>
    Private mUnexpected As Integer

    ''' <summary>Answers the modal dialogs the form opens, in turn: a password typed into
    ''' GetAdminPasswordDialog and OK, or a result given to a message box. Any dialog beyond
    ''' those is cancelled and counted in mUnexpected.</summary>
    Private Function Answer(ByVal ParamArray answers() As Object) As Timer
        Dim queue As New Queue(Of Object)(answers)
        mUnexpected = 0
        ' A WinForms timer ticks on the UI thread, including inside a modal dialog's own message
        ' loop, so it can close the dialogs a button click is waiting on; each tick handles at
        ' most one dialog.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' The last visible modal form in OpenForms is taken as the dialog
                               ' on top.
                               Dim dlg As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                               If dlg Is Nothing OrElse Not dlg.Modal Then Exit Sub
                               If queue.Count = 0 Then
                                   mUnexpected += 1
                                   dlg.DialogResult = DialogResult.Cancel
                                   Exit Sub
                               End If
                               Dim a As Object = queue.Dequeue()
                               If TypeOf dlg Is SelroZo.GetAdminPasswordDialog Then
                                   CType(dlg, SelroZo.GetAdminPasswordDialog).AdminPasswordTextBox.Text = CStr(a)
                                   ' Clicked after this tick returns, so that the timer goes on to the message box it opens.
                                   dlg.BeginInvoke(New MethodInvoker(AddressOf CType(dlg, SelroZo.GetAdminPasswordDialog).OK_Button.PerformClick))
                               Else
                                   ' Setting DialogResult on a modal form closes it with that
                                   ' result.
                                   dlg.DialogResult = CType(a, DialogResult)
                               End If
                           End Sub
        ' Callers stop the timer once the click returns; left running it would go on answering
        ' later dialogs.
        t.Start()
        Return t
    End Function

    Private Function OpenForm() As SelroZo.ContractsForm
        TestDatabase.SignIn()
        Dim f As New SelroZo.ContractsForm()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Sub CleanUp()
        ' Runs before and after each test, so rows left by an earlier failed run do not skew the
        ' counts; the two-table DELETE removes each test account line together with its
        ' transaction.
        TestDatabase.Execute("DELETE FROM lanlafen_inscontract WHERE ProvContractNo = @no", "@no", ContractNo)
        TestDatabase.Execute("DELETE td, t FROM trandet td JOIN tran t ON td.idtran = t.idtran WHERE td.idgl4 = @gl4", "@gl4", Gl4Id)
        TestDatabase.Execute("DELETE FROM trandet_loan WHERE idloan = @id", "@id", LoanId)
        TestDatabase.Execute("DELETE FROM amort WHERE idloan = @id", "@id", LoanId)
        TestDatabase.Execute("DELETE FROM lanlafen_loanplus WHERE idloan = @id", "@id", LoanId)
    End Sub

    <Fact>
    Public Sub SavedContractIsInTheTable()
        CleanUp()
        Dim f = OpenForm()
        Try
            ' Add New puts a new row behind the binding source; its typed row is filled directly,
            ' without the form's text boxes.
            f.BindingNavigatorAddNewItem.PerformClick()
            Dim row = CType(CType(f.Lanlafen_inscontractBindingSource.Current, DataRowView).Row, SelroZo.InsContractsDataSet.lanlafen_inscontractRow)
            row.ProvContractNo = ContractNo
            row.ProvSubjectNo = "ZTC-SUBJECT"
            row.ContractStartDate = New Date(2024, 3, 1)
            Dim t = Answer(DialogResult.OK)
            f.Lanlafen_inscontractBindingNavigatorSaveItem.PerformClick()
            t.Stop()
            Assert.Equal("ZTC-SUBJECT", TestDatabase.Scalar("SELECT ProvSubjectNo FROM lanlafen_inscontract WHERE ProvContractNo = @no AND ContractStartDate = '2024-03-01'", "@no", ContractNo))
        Finally
            f.Close()
            CleanUp()
        End Try
    End Sub

    <Fact>
    Public Sub FindSubjectNoTypedInTheFindBoxMakesItsContractCurrent()
        CleanUp()
        ' Both contracts share the contract number, so only the subject number tells them apart,
        ' and Find must move past the first one.
        TestDatabase.Execute("INSERT INTO lanlafen_inscontract (ProvContractNo, ProvSubjectNo) VALUES (@no, 'ZTC-S1'), (@no, 'ZTC-S2')", "@no", ContractNo)
        Dim f = OpenForm()
        Try
            TestDatabase.TypeInto(f.FindTextToolStripTextBox, "ZTC-S2")
            f.FindToolStripButton.PerformClick()
            Assert.Equal("ZTC-S2", CType(f.Lanlafen_inscontractBindingSource.Current, DataRowView)("ProvSubjectNo"))
        Finally
            f.Close()
            CleanUp()
        End Try
    End Sub

    <Fact>
    Public Sub UpdateBalancesGivesDebitsLessCreditsUpToTheReferenceDateAndTheAmortCount()
        CleanUp()
        Dim refDate As New Date(2024, 6, 30)
        TestDatabase.Execute("INSERT INTO lanlafen_inscontract (ProvContractNo, idloan, idgl4) VALUES (@no, @id, @gl4)", "@no", ContractNo, "@id", LoanId, "@gl4", Gl4Id)
        ' Each line is doc date, posted, cancelled, debit, credit. The expected 7500 is 10000 -
        ' 2500: the credit dated after the reference date, the unposted 300 and the cancelled 400
        ' are left out.
        For Each line In {New Object() {"2024-01-15", 1, 0, 10000, 0}, New Object() {"2024-06-30", 1, 0, 0, 2500},
                          New Object() {"2024-07-01", 1, 0, 0, 1000}, New Object() {"2024-02-01", 0, 0, 0, 300},
                          New Object() {"2024-02-01", 1, 1, 0, 400}}
            ' MAX(idtran) and MAX(idtrandet) pick the rows just inserted, which holds only while
            ' nothing else writes these tables meanwhile.
            TestDatabase.Execute("INSERT INTO tran (doc_date, posted, cancelled) VALUES (@d, @p, @c)", "@d", line(0), "@p", line(1), "@c", line(2))
            TestDatabase.Execute("INSERT INTO trandet (idtran, idgl4, debit, credit) VALUES ((SELECT MAX(idtran) FROM tran), @gl4, @dr, @cr)", "@gl4", Gl4Id, "@dr", line(3), "@cr", line(4))
            TestDatabase.Execute("INSERT INTO trandet_loan (idtrandet, idloan) VALUES ((SELECT MAX(idtrandet) FROM trandet), @id)", "@id", LoanId)
        Next
        TestDatabase.Execute("INSERT INTO amort (idloan) VALUES (@id), (@id), (@id)", "@id", LoanId)
        Dim f = OpenForm()
        Try
            ' The header's reference date as the header form would have set it (kept in the form only).
            Dim header = f.Lanlafen_headerDataSet.lanlafen_header
            ' When the form loaded no header row, one is added with 0 in its first column, so row
            ' 0 exists to take the date.
            If header.Count = 0 Then header.Rows.Add(0UI)
            header(0).FileReferenceDate = refDate
            ' Only this contract is run: others in the shared table may have no loan.
            f.Lanlafen_inscontractBindingSource.Filter = "ProvContractNo = '" & ContractNo & "'"
            ' Two dialogs are answered OK during the update.
            Dim t = Answer(DialogResult.OK, DialogResult.OK)
            f.UpdateLoansBalToolStripButton.PerformClick()
            t.Stop()
            Assert.Equal(7500D, CDec(TestDatabase.Scalar("SELECT loan_balance FROM lanlafen_loanplus WHERE idloan = @id", "@id", LoanId)))
            Assert.Equal(2, CInt(TestDatabase.Scalar("SELECT amort_count FROM lanlafen_loanplus WHERE idloan = @id", "@id", LoanId)))
        Finally
            f.Close()
            CleanUp()
        End Try
    End Sub

    <Fact>
    Public Sub DeleteAllIsRefusedWithAWrongPassword()
        CleanUp()
        TestDatabase.Execute("INSERT INTO lanlafen_inscontract (ProvContractNo) VALUES (@no)", "@no", ContractNo)
        Dim f = OpenForm()
        Try
            ' The password goes into GetAdminPasswordDialog; the OK then closes the message box
            ' that follows it.
            Dim t = Answer("not-the-admin-password", DialogResult.OK)
            f.DeleteAllToolStripButton.PerformClick()
            t.Stop()
            ' No further dialog appeared and the row is still there, so nothing was deleted.
            Assert.Equal(0, mUnexpected)
            Assert.Equal(1L, CLng(TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_inscontract WHERE ProvContractNo = @no", "@no", ContractNo)))
        Finally
            f.Close()
            CleanUp()
        End Try
    End Sub
End Class
