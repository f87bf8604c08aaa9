''' <summary>
''' Loads one table into an editable grid through a table adapter, and saves every pending change
''' through the table adapter manager when the navigator's save button is clicked. After a
''' successful save the table is reloaded from the database and the grid's previous cell is selected
''' again. When the form is shown with an empty table, a blank row is started so the user can type
''' straight away. Grid data errors are cancelled and reported in a message box.
''' </summary>
Public Class CINewUsedSetupForm


    Private Sub Lanlafen_ci_newusedBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_ci_newusedBindingNavigatorSaveItem.Click
        Dim mRow As Integer
        Dim mCol As Integer

        ' The cell position is captured before saving because the reload after the save rebuilds
        ' the rows and loses the selection.
        If Lanlafen_ci_newusedBindingSource.List.Count > 0 Then
            mRow = Lanlafen_ci_newusedDataGridView.CurrentCell.RowIndex
            mCol = Lanlafen_ci_newusedDataGridView.CurrentCell.ColumnIndex

        End If

        If Not Me.Validate() Then Exit Sub
        Try
            ' Pending grid and binding edits are committed into the dataset first, so that
            ' UpdateAll sends them too.
            Me.Lanlafen_ci_newusedDataGridView.EndEdit()
            Me.Lanlafen_ci_newusedBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CINewUsedDataSet)
        Catch ex As Exception
            ' Leaving here skips the reload, so unsaved edits stay visible for correction.
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        Me.Lanlafen_ci_newusedTableAdapter.Fill(Me.CINewUsedDataSet.lanlafen_ci_newused)
        Me.Lanlafen_ci_newusedDataGridView.Refresh()
        System.Windows.Forms.Application.DoEvents()

        If Lanlafen_ci_newusedBindingSource.List.Count > 0 Then
            ' Clamps the row to the reloaded count. For example, a saved row index of 4 with only
            ' 3 rows returned becomes 2, the last row.
            If mRow > Lanlafen_ci_newusedBindingSource.List.Count - 1 Then mRow = Lanlafen_ci_newusedBindingSource.List.Count - 1
            Lanlafen_ci_newusedDataGridView.CurrentCell = Lanlafen_ci_newusedDataGridView.Item(mCol, mRow)
            ' Scrolls the grid so that the restored cell is the first one displayed.
            Lanlafen_ci_newusedDataGridView.FirstDisplayedCell = Lanlafen_ci_newusedDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub CINewUsedSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Lanlafen_ci_newusedTableAdapter.Fill(Me.CINewUsedDataSet.lanlafen_ci_newused)
        System.Windows.Forms.Application.DoEvents()

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub CINewUsedSetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Lanlafen_ci_newusedDataGridView.Focus()
        System.Windows.Forms.Application.DoEvents()
        ' Starts a new row only when the loaded table has no rows.
        If Me.CINewUsedDataSet.lanlafen_ci_newused.Rows.Count = 0 Then
            Me.Lanlafen_ci_newusedBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub Lanlafen_ci_newusedDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_ci_newusedDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_ci_newusedDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_ci_newusedDataGridView.DataError
        ' Cancels the failed operation and shows its message.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub
End Class
