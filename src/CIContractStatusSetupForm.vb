''' <summary>
''' Lets the user view and edit the lanlafen_ci_contractstatus table in a grid bound through a
''' binding source to CIContractStatusDataSet. Loading the form fills that table from the database.
''' Showing the form focuses the grid and adds a blank row when the table is empty. Saving commits
''' pending grid and binding edits, writes every change back through TableAdapterManager, then
''' refills the table and moves the cursor back near where it was. Grid data errors and save
''' failures appear in message boxes instead of being raised.
''' </summary>
Public Class CIContractStatusSetupForm

    Private Sub Lanlafen_ci_contractstatusBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_ci_contractstatusBindingNavigatorSaveItem.Click
        ' Save curent cell position
        Dim intSavedRowIndex As Integer
        Dim intSavedColumnIndex As Integer
        ' The cell is recorded only when rows exist. Otherwise both indices stay 0, so a refill
        ' that brings rows puts the cursor at the first cell.
        If Lanlafen_ci_contractstatusBindingSource.List.Count > 0 Then
            intSavedRowIndex = Lanlafen_ci_contractstatusDataGridView.CurrentCell.RowIndex
            intSavedColumnIndex = Lanlafen_ci_contractstatusDataGridView.CurrentCell.ColumnIndex
        End If

        If Not Me.Validate() Then Exit Sub
        Try
            Me.Lanlafen_ci_contractstatusDataGridView.EndEdit()
            Me.Lanlafen_ci_contractstatusBindingSource.EndEdit()
            ' On failure the unsaved changes stay in the dataset and the refill is skipped, so the
            ' user can correct them and save again.
            Me.TableAdapterManager.UpdateAll(Me.CIContractStatusDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' Refilling reloads rows from the database, so the row count can differ from the count
        ' before the save.
        Me.Lanlafen_ci_contractstatusTableAdapter.Fill(Me.CIContractStatusDataSet.lanlafen_ci_contractstatus)
        Me.Lanlafen_ci_contractstatusDataGridView.Refresh()
        System.Windows.Forms.Application.DoEvents()

        ' Restore saved cell position
        If Lanlafen_ci_contractstatusBindingSource.List.Count > 0 Then
            ' Only the row index is clamped. If row 5 was current and four rows remain, the cursor
            ' moves to row 3.
            If intSavedRowIndex >= Lanlafen_ci_contractstatusDataGridView.RowCount Then intSavedRowIndex = Lanlafen_ci_contractstatusDataGridView.RowCount - 1
            Lanlafen_ci_contractstatusDataGridView.CurrentCell = Lanlafen_ci_contractstatusDataGridView(intSavedColumnIndex, intSavedRowIndex)
            Lanlafen_ci_contractstatusDataGridView.FirstDisplayedCell = Lanlafen_ci_contractstatusDataGridView.CurrentCell
        End If

        ' Show confirmation
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub CIContractStatusSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_ci_contractstatusTableAdapter.Fill(Me.CIContractStatusDataSet.lanlafen_ci_contractstatus)
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub CIContractStatusSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Assign focus to list to start
        Lanlafen_ci_contractstatusDataGridView.Focus()
        System.Windows.Forms.Application.DoEvents()

        ' If no records, add one
        If Me.CIContractStatusDataSet.lanlafen_ci_contractstatus.Rows.Count = 0 Then
            ' A blank row is added only when the loaded table has no rows at all.
            Me.Lanlafen_ci_contractstatusBindingSource.AddNew()
            Call BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub Lanlafen_ci_contractstatusDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_ci_contractstatusDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_ci_contractstatusDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_ci_contractstatusDataGridView.DataError
        ' Cancelling stops the failing operation, and handling this event replaces the grid's
        ' default error dialog with this message.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

End Class
