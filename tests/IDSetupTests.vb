''' <summary>
''' Setup > ID - Individual, Branch Code and Provider Code: rows saved through each form's own
''' DataSet, adapter and manager reach MariaDB; the branch dialog hands back the chosen branch.
''' </summary>
Public Class IDSetupTests

    ''' <summary>
    ''' Searches depth first: each child is tested before its own children are searched, and the
    ''' first control of type T is returned. Nothing is returned when the whole tree has none.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal parent As Control) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T Then Return CType(c, T)
            Dim inner As T = Find(Of T)(c)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Private Shared Function Count(ByVal table As String, ByVal where As String, ByVal value As String) As Long
        Return CLng(TestDatabase.Scalar("SELECT COUNT(*) FROM " & table & " WHERE " & where & " = @v", "@v", value))
    End Function

    ''' <summary>A designer-made member of the form (Friend WithEvents), by name.</summary>
    Private Shared Function Member(ByVal f As Form, ByVal name As String) As Object
        ' Designer WithEvents members are reached as non-public instance properties. The result is
        ' an Object, so callers invoke Fill and UpdateAll on it late-bound. A wrong name makes
        ' GetProperty return Nothing, and GetValue then fails.
        Return f.GetType().GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
    End Function

    ' Each grid form's own DataSet, adapter and manager, as its designer joins them, take a new row,
    ' an edit and a delete to the table, with the calls its Load and Save handlers make. (Mono's
    ' DataGridView adds blank rows of its own to the table it is bound to, so it is unbound here.)
    <Theory>
    <InlineData(GetType(SelroZo.AddressTypeSetupForm), "lanlafen_id_addresstype", "val_addresstype", "desc_addresstype")>
    <InlineData(GetType(SelroZo.AnnualMonthlySetupForm), "lanlafen_id_annualmonthly", "val_annualmonthly", "desc_annualmonthly")>
    <InlineData(GetType(SelroZo.CivilStatusSetupForm), "lanlafen_id_civilstatus", "val_civilstatus", "desc_civilstatus")>
    <InlineData(GetType(SelroZo.CountryForm), "lanlafen_id_country", "code_country", "desc_country")>
    <InlineData(GetType(SelroZo.CurrencySetupForm), "lanlafen_id_currency", "val_currency", "desc_currency")>
    <InlineData(GetType(SelroZo.HOLTypeSetupForm), "lanlafen_id_holtype", "val_holtype", "desc_holtype")>
    <InlineData(GetType(SelroZo.IDCardTypeSetupForm), "lanlafen_id_idtype", "val_idcardtype", "desc_idcardtype")>
    <InlineData(GetType(SelroZo.IDContactTypeSetupForm), "lanlafen_id_contacttype", "val_contacttype", "desc_contacttype")>
    <InlineData(GetType(SelroZo.IdenTypeSetupForm), "lanlafen_id_identtype", "val_idtype", "desc_idtype")>
    <InlineData(GetType(SelroZo.IDTitleForm), "lanlafen_id_title", "val_title", "desc_title")>
    <InlineData(GetType(SelroZo.IDYesNoSetupForm), "lanlafen_id_yesno", "val_yesno", "desc_yesno")>
    <InlineData(GetType(SelroZo.OccupStatusSetupForm), "lanlafen_id_occupstatus", "val_occupstatus", "desc_occupstatus")>
    <InlineData(GetType(SelroZo.PSICSetupForm), "lanlafen_id_psic", "val_psic", "desc_psic")>
    <InlineData(GetType(SelroZo.PSOCSetupForm), "lanlafen_id_psoc", "val_psoc", "desc_psoc")>
    <InlineData(GetType(SelroZo.BranchCodesForm), "lanlafen_branch_codes", "branchcode", "branchname")>
    Public Sub GridFormAddsEditsAndDeletesRows(ByVal formType As Type, ByVal table As String, ByVal valColumn As String, ByVal descColumn As String)
        ' Deleting every 'ztgr%' row first lets each count below start from zero, even after an
        ' aborted run.
        TestDatabase.Execute("DELETE FROM " & table & " WHERE " & descColumn & " LIKE 'ztgr%'")
        TestDatabase.SignIn()
        Using f As Form = CType(Activator.CreateInstance(formType), Form)
            Dim grid = Find(Of DataGridView)(f)
            ' The DataSet is taken from the grid's BindingSource before the grid is unbound, so
            ' the test works on the same instance that the form's adapter and manager were built
            ' around.
            Dim ds = CType(CType(grid.DataSource, BindingSource).DataSource, DataSet)
            grid.DataSource = Nothing
            Dim manager = Member(f, "TableAdapterManager")
            ' The adapter's name comes from the table name with its first letter replaced by "L":
            ' "lanlafen_id_title" gives "Lanlafen_id_titleTableAdapter".
            Member(f, "L" & table.Substring(1) & "TableAdapter").Fill(ds.Tables(table))
            Try
                Dim row = ds.Tables(table).NewRow()
                ' The value column gets the one-character "Z", which fits every code column. The
                ' description carries the marker the counts look for.
                row(valColumn) = "Z"
                row(descColumn) = "ztgr"
                ds.Tables(table).Rows.Add(row)
                manager.UpdateAll(ds)
                Assert.Equal(1L, Count(table, descColumn, "ztgr"))

                ' Refilling loads the stored row, with whatever key the database gave it, before
                ' it is found by its description and edited.
                Member(f, "L" & table.Substring(1) & "TableAdapter").Fill(ds.Tables(table))
                ' Select returns an array, and (0) throws if the inserted row did not come back.
                row = ds.Tables(table).Select(descColumn & " = 'ztgr'")(0)
                row(descColumn) = "ztgr edit"
                manager.UpdateAll(ds)
                Assert.Equal(1L, Count(table, descColumn, "ztgr edit"))

                ' Delete only marks the row, and the next UpdateAll sends it to the table as a
                ' delete.
                row.Delete()
                manager.UpdateAll(ds)
                Assert.Equal(0L, Count(table, descColumn, "ztgr edit"))
            Finally
                TestDatabase.Execute("DELETE FROM " & table & " WHERE " & descColumn & " LIKE 'ztgr%'")
            End Try
        End Using
    End Sub

    ' The user adds a row, types into a cell and clicks Save with the cell still in edit mode:
    ' the typed value is saved, the grid lists the reloaded rows and the message is shown.
    ' BranchCodesForm stands for every grid form, whose Save handlers are the same.
    <Fact>
    Public Sub SaveWhileACellIsEditedSavesAndListsTheRows()
        TestDatabase.Execute("DELETE FROM lanlafen_branch_codes WHERE branchname LIKE 'ztedt%'")
        TestDatabase.SignIn()
        Using f As New SelroZo.BranchCodesForm()
            Try
                f.Show()
                Application.DoEvents()
                ' AddNew puts a new row in the binding source and moves Position onto it. The grid
                ' indexer takes the column first and the row second, and column 2 is the branch
                ' name the count below checks.
                f.BindingNavigatorAddNewItem.PerformClick()
                Dim grid = f.Lanlafen_branch_codesDataGridView
                grid.CurrentCell = grid(2, f.Lanlafen_branch_codesBindingSource.Position)
                grid.BeginEdit(True)
                ' The text stays in the editing control and is not committed to the row, so only
                ' the Save handler can carry it into the DataSet.
                grid.EditingControl.Text = "ztedt branch"
                Assert.Equal(1, TestDatabase.Answering(AddressOf f.Lanlafen_branch_codesBindingNavigatorSaveItem.PerformClick))
                Assert.Equal(1L, Count("lanlafen_branch_codes", "branchname", "ztedt branch"))
                ' Equal counts mean the grid shows exactly the rows the binding source reloaded,
                ' with none missing or added.
                Assert.Equal(f.Lanlafen_branch_codesBindingSource.Count, grid.Rows.Count)
            Finally
                TestDatabase.Execute("DELETE FROM lanlafen_branch_codes WHERE branchname LIKE 'ztedt%'")
            End Try
        End Using
    End Sub

    ' A code longer than its column is told as not saved and the form stays open; once put
    ' right it is saved. A row that another user removes before the next Save leaves the
    ' reloaded grid with its cell on the last row that is left.
    <Fact>
    Public Sub SaveThatTheTableRefusesIsToldAndRowsRemovedElsewhereLeaveTheGridWhole()
        TestDatabase.Execute("DELETE FROM lanlafen_branch_codes WHERE branchname LIKE 'ztsav%'")
        ' The ZTKP row keeps at least one marker row in the table after the external delete below
        ' removes the other one.
        TestDatabase.Execute("INSERT INTO lanlafen_branch_codes (branchcode, branchname) VALUES ('ZTKP', 'ztsav kept')")
        TestDatabase.SignIn()
        Using f As New SelroZo.BranchCodesForm()
            Try
                f.Show()
                Application.DoEvents()
                f.BindingNavigatorAddNewItem.PerformClick()
                Dim grid = f.Lanlafen_branch_codesDataGridView
                ' After AddNew the new row is the grid's last, so its index is RowCount - 1. Every
                ' typeInto call writes into that same row.
                Dim added = grid.RowCount - 1
                ' Each call selects a cell, starts editing and types without committing, so every
                ' Save meets a pending edit, as in the single-cell test above.
                Dim typeInto = Sub(col As Integer, text As String)
                                   grid.CurrentCell = grid(col, added)
                                   grid.BeginEdit(True)
                                   grid.EditingControl.Text = text
                               End Sub
                ' "ZTLONG" has six characters. The later "ZTSV" has four and is accepted.
                typeInto(1, "ZTLONG")
                typeInto(2, "ztsav branch")
                For Each r As DataRowView In f.Lanlafen_branch_codesBindingSource.List
                    Next
                Assert.Equal(1, TestDatabase.Answering(AddressOf f.Lanlafen_branch_codesBindingNavigatorSaveItem.PerformClick))
                Assert.Equal(0L, Count("lanlafen_branch_codes", "branchname", "ztsav branch"))
                ' A form that is still alive shows that the refused save left it open for the user
                ' to correct the row.
                Assert.False(f.IsDisposed)

                ' Only the code cell is typed again; the branch name entered earlier stays in the
                ' same unsaved row.
                typeInto(1, "ZTSV")
                Assert.Equal(1, TestDatabase.Answering(AddressOf f.Lanlafen_branch_codesBindingNavigatorSaveItem.PerformClick))
                Assert.Equal(1L, Count("lanlafen_branch_codes", "branchcode", "ZTSV"))

                ' The current cell is put on the last row, whose record is deleted straight
                ' through the database below, as another user would do. The reload then has to
                ' move the cell.
                grid.CurrentCell = grid(1, grid.RowCount - 1)
                TestDatabase.Execute("DELETE FROM lanlafen_branch_codes WHERE branchname = 'ztsav branch'")
                Assert.Equal(1, TestDatabase.Answering(AddressOf f.Lanlafen_branch_codesBindingNavigatorSaveItem.PerformClick))
                Assert.Equal(f.Lanlafen_branch_codesBindingSource.Count, grid.Rows.Count)
            Finally
                TestDatabase.Execute("DELETE FROM lanlafen_branch_codes WHERE branchname LIKE 'ztsav%'")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ProviderCodeIsSavedOnlyWithEightCharacters()
        ' The setting's earlier value is read first so that the Finally block puts it back,
        ' whatever the test wrote.
        Dim before = TestDatabase.Scalar("SELECT lanlafen_set_value FROM lanlafen_settings WHERE lanlafen_set_key = 'PROVIDERCODE'")
        TestDatabase.SignIn()
        Using f As New SelroZo.ProviderCodeForm()
            Try
                f.Show()
                Application.DoEvents()
                f.Lanlafen_set_valueTextBox.Text = "ZTPCCODE"
                ' Moving focus to the button makes the text box lose focus, as it would when a
                ' user clicks Save.
                f.SaveButton.Focus()
                TestDatabase.Answering(AddressOf f.SaveButton.PerformClick)
                ' "ZTPCCODE" has eight characters and is stored.
                Assert.Equal(1L, Count("lanlafen_settings", "lanlafen_set_value", "ZTPCCODE"))

                f.Lanlafen_set_valueTextBox.Focus()
                ' "ZTPC" has four characters. It must not be stored, and the eight-character value
                ' saved before must remain.
                f.Lanlafen_set_valueTextBox.Text = "ZTPC"
                f.SaveButton.Focus()
                TestDatabase.Answering(AddressOf f.SaveButton.PerformClick)
                Assert.Equal(0L, Count("lanlafen_settings", "lanlafen_set_value", "ZTPC"))
                Assert.Equal(1L, Count("lanlafen_settings", "lanlafen_set_value", "ZTPCCODE"))
            Finally
                TestDatabase.Execute("UPDATE lanlafen_settings SET lanlafen_set_value = @v WHERE lanlafen_set_key = 'PROVIDERCODE'", "@v", before)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SelBranchCodeDialogReturnsTheChosenBranch()
        TestDatabase.Execute("DELETE FROM lanlafen_branch_codes WHERE branchname LIKE 'ztgr%'")
        ' Two branches are inserted so that picking the second shows that the dialog returns the
        ' selection and not simply the first item.
        TestDatabase.Execute("INSERT INTO lanlafen_branch_codes (branchcode, branchname) VALUES ('ZT1', 'ztgr one'), ('ZT2', 'ztgr two')")
        TestDatabase.SignIn()
        Try
            Using dlg As New SelroZo.SelBranchCodeDialog()
                dlg.Show()
                Application.DoEvents()
                ' FindStringExact matches the displayed branch name. It gives -1 when no item
                ' matches.
                dlg.ComboBox1.SelectedIndex = dlg.ComboBox1.FindStringExact("ztgr two")
                dlg.SaveSelectButton.PerformClick()
                Assert.Equal(DialogResult.OK, dlg.DialogResult)
                ' The dialog hands back the branch code, "ZT2", although the combo box showed the
                ' name.
                Assert.Equal("ZT2", dlg.CurrentBranchCode)
            End Using
        Finally
            TestDatabase.Execute("DELETE FROM lanlafen_branch_codes WHERE branchname LIKE 'ztgr%'")
        End Try
    End Sub
End Class
