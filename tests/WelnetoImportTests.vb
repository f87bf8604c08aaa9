''' <summary>
''' File > Import Welneto Clients / Import Welneto Loans, and the loan-type mapping dialog the loans
''' import reads. Host rows get distinctive ids (9100xx, gl4 651xx) and are removed afterwards.
''' </summary>
Public Class WelnetoImportTests

    ''' <summary>
    ''' Removes both the imported rows and the host rows by the fixed ids, and the contract type by
    ''' its description, so each run starts without them.
    ''' </summary>
    Private Sub CleanUp()
        TestDatabase.Execute("DELETE FROM lanlafen_individual WHERE idclient IN (910001, 910002)")
        TestDatabase.Execute("DELETE FROM lanlafen_inscontract WHERE idloan = 910101")
        TestDatabase.Execute("DELETE FROM lanlafen_loantypes WHERE idgl4 = 65101")
        TestDatabase.Execute("DELETE FROM client WHERE idclient IN (910001, 910002)")
        TestDatabase.Execute("DELETE FROM loan WHERE idloan = 910101")
        TestDatabase.Execute("DELETE FROM gl4 WHERE idgl4 = 65101")
        TestDatabase.Execute("DELETE FROM lanlafen_ci_installmentcontracttype WHERE desc_instcontype = 'ZT Salary'")
    End Sub

    Private Sub AddClients()
        ' Client B has a NULL city, which tests importing a client with a missing address field;
        ' client A has Cebu.
        TestDatabase.Execute("INSERT INTO client (idclient, client_code, lastname, firstname, city) VALUES " &
                             "(910001, 'ZT-1', 'ZtWelnetoA', 'Ana', 'Cebu'), (910002, 'ZT-2', 'ZtWelnetoB', 'Ben', NULL)")
    End Sub

    <Fact>
    Public Sub ClientsImportSelectedThenAll()
        TestDatabase.KeepingHeaderAndFooter(Sub()
            CleanUp()
            Try
                AddClients()
                TestDatabase.Execute("UPDATE lanlafen_header SET ProviderCode = 'ZTHDPC', FileReferenceDate = '2026-06-30'")
                TestDatabase.SignIn()
                Dim f As New SelroZo.ImportWelnetoClientsForm()
                f.Show()
                Application.DoEvents()
                ' The DataView LIKE uses * as its wildcard, which narrows the grid to the two test
                ' clients.
                f.ClientBindingSource.Filter = "lastname LIKE 'ZtWelneto*'"
                Application.DoEvents()
                ' The header row is read back from the form, so the expected text follows whatever
                ' header the form loaded.
                Dim hd = CType(CType(f.LanlafenHeaderBindingSource.Current, DataRowView).Row, SelroZo.lanlafen_headerDataSet.lanlafen_headerRow)

                Dim rowB = f.ClientDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = "910002")
                f.ClientDataGridView.ClearSelection()
                ' Only one cell of client B is selected, and Import Selected must import B and
                ' leave A out.
                rowB.Cells(2).Selected = True
                TestDatabase.Answering(AddressOf f.ImpSelOnlyToolStripButton.PerformClick)
                Assert.Equal(0L, CLng(TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_individual WHERE idclient = 910001")))
                ' CONCAT_WS joins with spaces and skips NULLs. With the header set above, the
                ' expected text is "ID ZTHDPC 2026-06-30 ZT-2 Ben ZtWelnetoB".
                Assert.Equal("ID " & hd.ProviderCode & " " & hd.FileReferenceDate.ToString("yyyy-MM-dd") & " ZT-2 Ben ZtWelnetoB",
                             TestDatabase.Scalar("SELECT CONCAT_WS(' ', RecordType, ProviderCode, SubjectReferenceDate, ProviderSubjectNo, FirstName, LastName) FROM lanlafen_individual WHERE idclient = 910002"))

                TestDatabase.Answering(AddressOf f.ImportClientsToolStripButton.PerformClick)
                Assert.Equal("Cebu", TestDatabase.Scalar("SELECT Address1City FROM lanlafen_individual WHERE idclient = 910001"))
                ' Three rows for two clients means Import All adds B again next to the row from
                ' the selected import, rather than replacing it.
                Assert.Equal(3L, CLng(TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_individual WHERE idclient IN (910001, 910002)")))
                f.Close()
            Finally
                CleanUp()
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub LoansImportWithMappedContractType()
        CleanUp()
        Try
            AddClients()
            ' gl4 account 65101 links the loan to the mapping row that gives contract type 7.
            TestDatabase.Execute("INSERT INTO gl4 (idgl4, gl4_code, short_name, debit, subsidiary) VALUES (65101, '1362-ZT', 'ZT Loans', 1, 1)")
            TestDatabase.Execute("INSERT INTO loan (idloan, idgl4, idclient, posted, released) VALUES (910101, 65101, 910001, 1, 1)")
            TestDatabase.Execute("INSERT INTO lanlafen_loantypes (idgl4, glshortname, gl4_code, idinstallmentcontracttype) VALUES (65101, 'ZT Loans', '1362-ZT', 7)")
            TestDatabase.SignIn()
            Dim f As New SelroZo.ImportWelnetoLoansForm()
            f.Show()
            Application.DoEvents()
            f.LoanBindingSource.Filter = "idloan = 910101"
            TestDatabase.Answering(AddressOf f.ImportLoansToolStripButton.PerformClick)
            f.Close()

            ' The imported contract must join the client code from client, the code and short name
            ' from gl4, and type 7 from the mapping.
            Assert.Equal("910001 ZT-1 1362-ZT ZT Loans 7",
                         TestDatabase.Scalar("SELECT CONCAT_WS(' ', idclient, client_code, loan_gl4_code, loan_short_name, idinstallmentcontracttype) FROM lanlafen_inscontract WHERE idloan = 910101 AND idgl4 = 65101"))
        Finally
            CleanUp()
        End Try
    End Sub

    <Fact>
    Public Sub LoanTypesDialogSavesTheTypePickedInTheDropdown()
        CleanUp()
        Try
            TestDatabase.Execute("INSERT INTO lanlafen_ci_installmentcontracttype (val_instcontype, desc_instcontype) VALUES ('ZT', 'ZT Salary')")
            ' The mapping row is inserted with no type, so the saved type can only come from the
            ' dialog.
            TestDatabase.Execute("INSERT INTO lanlafen_loantypes (idgl4, glshortname, gl4_code) VALUES (65101, 'ZT Loans', '1362-ZT')")
            TestDatabase.SignIn()
            Dim dlg As New SelroZo.SetupLoanTypesNewDialog()
            dlg.Show()
            Application.DoEvents()
            Dim grid = dlg.Lanlafen_loantypesDataGridView
            Dim row = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(dlg.gl4_code.Index).Value) = "1362-ZT")
            ' The user opens the row's type dropdown, picks the type and leaves the cell.
            grid.CurrentCell = row.Cells(dlg.DataGridViewTextBoxColumn4.Index)
            ' BeginEdit puts the cell into edit mode, so EditingControl is the dropdown's
            ' ComboBox.
            grid.BeginEdit(True)
            Dim combo = CType(grid.EditingControl, ComboBox)
            combo.SelectedIndex = combo.FindStringExact("ZT Salary")
            ' Moving to another cell ends the edit and writes the picked value to the bound row
            ' before Save.
            grid.CurrentCell = row.Cells(dlg.gl4_code.Index)
            TestDatabase.Answering(AddressOf dlg.Lanlafen_loantypesBindingNavigatorSaveItem.PerformClick)
            dlg.Close()

            ' The type's id is assigned by the table, so it is read back instead of assumed.
            Assert.Equal(TestDatabase.Scalar("SELECT idinstallmentcontracttype FROM lanlafen_ci_installmentcontracttype WHERE desc_instcontype = 'ZT Salary'"),
                         TestDatabase.Scalar("SELECT idinstallmentcontracttype FROM lanlafen_loantypes WHERE idgl4 = 65101"))
        Finally
            CleanUp()
        End Try
    End Sub
End Class
