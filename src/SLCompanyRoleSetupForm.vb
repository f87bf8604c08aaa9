''' <summary>
''' Lets a user edit the lanlafen_sl_companyrole table in a grid bound to SLCompanyRoleDataSet. Load
''' fills the table. Shown adds a blank row if the table is empty. Saving commits edits, writes them
''' through the TableAdapterManager, refills the table and returns the cursor to the cell that was
''' current before.
''' </summary>
Public Class SLCompanyRoleSetupForm

    Private Sub Lanlafen_sl_companyroleBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_sl_companyroleBindingNavigatorSaveItem.Click
        Dim foundRow, foundCol As Integer
        If Me.Lanlafen_sl_companyroleBindingSource.List.Count > 0 Then
            ' The current cell is remembered here because the refill after saving resets the
            ' grid's position.
            foundRow = Me.Lanlafen_sl_companyroleDataGridView.CurrentCell.RowIndex
            foundCol = Me.Lanlafen_sl_companyroleDataGridView.CurrentCell.ColumnIndex
        End If
        ' If validation of the focused control fails, nothing is written.
        If Not Me.Validate() Then Exit Sub
        Try
            ' The two EndEdit calls push the pending cell and row edits into the data table so
            ' UpdateAll sees them.
            Me.Lanlafen_sl_companyroleDataGridView.EndEdit()
            Me.Lanlafen_sl_companyroleBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SLCompanyRoleDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' The refill is skipped on failure, so unsaved edits stay in the grid.
            Exit Sub
        End Try
        Me.Lanlafen_sl_companyroleTableAdapter.Fill(Me.SLCompanyRoleDataSet.lanlafen_sl_companyrole)
        Me.Lanlafen_sl_companyroleDataGridView.Refresh()
        Application.DoEvents()

        If Me.Lanlafen_sl_companyroleBindingSource.List.Count > 0 Then
            ' Clamps the row if the refill returned fewer rows. For example, a remembered row 7
            ' with 5 grid rows becomes row 4.
            If foundRow >= Me.Lanlafen_sl_companyroleDataGridView.Rows.Count Then foundRow = Me.Lanlafen_sl_companyroleDataGridView.Rows.Count - 1
            Me.Lanlafen_sl_companyroleDataGridView.CurrentCell = Me.Lanlafen_sl_companyroleDataGridView(foundCol, foundRow)
            Me.Lanlafen_sl_companyroleDataGridView.FirstDisplayedCell = Me.Lanlafen_sl_companyroleDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub SLCompanyRoleSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_sl_companyroleTableAdapter.Fill(Me.SLCompanyRoleDataSet.lanlafen_sl_companyrole)
        Application.DoEvents()

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub SLCompanyRoleSetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Lanlafen_sl_companyroleDataGridView.Focus()
        Application.DoEvents()
        ' An empty table gets a new row started so the user can type at once.
        If Me.SLCompanyRoleDataSet.lanlafen_sl_companyrole.Rows.Count = 0 Then
            Me.Lanlafen_sl_companyroleBindingSource.AddNew()
            Me.BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
    End Sub

    Private Sub Lanlafen_sl_companyroleDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_sl_companyroleDataGridView.CellContentClick
    End Sub

    Private Sub Lanlafen_sl_companyroleDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_sl_companyroleDataGridView.DataError
        ' Cancelling suppresses the grid's default error dialog, and the exception text is shown
        ' instead.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

End Class
