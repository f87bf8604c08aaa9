''' <summary>
''' Grid editor for the lanlafen_id_gender table; the grid caps Value at 1 character and Description
''' at 10.
''' </summary>
Public Class GenderSetupForm

    Private Sub Lanlafen_id_genderBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_genderBindingNavigatorSaveItem.Click
        Dim index_col As Integer
        Dim index_row As Integer
        ' Reads the current cell only when the list has rows, because the grid may have no current
        ' cell otherwise; both indexes then stay 0.
        If Me.Lanlafen_id_genderBindingSource.List.Count > 0 Then
            index_row = Me.Lanlafen_id_genderDataGridView.CurrentCell.RowIndex
            index_col = Me.Lanlafen_id_genderDataGridView.CurrentCell.ColumnIndex
        End If
        ' Stops the save when validation of the focused control fails, so an invalid entry is not
        ' written.
        If Not Me.Validate() Then Exit Sub
        Try
            ' Commits any in-progress cell edit and then the pending row edit, so UpdateAll sees
            ' the row being typed.
            Me.Lanlafen_id_genderDataGridView.EndEdit()
            Me.Lanlafen_id_genderBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.GenderDataSet)
        Catch ex As Exception
            ' On failure the dataset is not reloaded, so the user's unsaved edits stay in the
            ' grid.
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' Reloads the table so the grid shows what the database now holds.
        Me.Lanlafen_id_genderTableAdapter.Fill(Me.GenderDataSet.lanlafen_id_gender)
        Me.Lanlafen_id_genderDataGridView.Refresh()
        Application.DoEvents()
        If Me.Lanlafen_id_genderBindingSource.List.Count > 0 Then
            ' Clamps the row to the reloaded row count; a saved position of row 5 with only 4 rows
            ' left becomes row 3.
            If index_row >= Me.Lanlafen_id_genderDataGridView.RowCount Then index_row = Me.Lanlafen_id_genderDataGridView.RowCount - 1
            Me.Lanlafen_id_genderDataGridView.CurrentCell = Me.Lanlafen_id_genderDataGridView(index_col, index_row)
            ' Scrolls so the restored cell is the first one visible.
            Me.Lanlafen_id_genderDataGridView.FirstDisplayedCell = Me.Lanlafen_id_genderDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub GenderSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_id_genderTableAdapter.Fill(Me.GenderDataSet.lanlafen_id_gender)
        Application.DoEvents()
    End Sub

    Private Sub Lanlafen_id_genderDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_id_genderDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_id_genderDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_genderDataGridView.DataError
        ' Cancelling stops the bad value from being committed, and the message box is shown in
        ' place of the grid's default error dialog.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub GenderSetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Lanlafen_id_genderDataGridView.Focus()
        Application.DoEvents()
        ' When the table is empty, a blank row is started so the user can type into it at once.
        If Me.GenderDataSet.lanlafen_id_gender.Rows.Count = 0 Then
            Me.Lanlafen_id_genderBindingSource.AddNew()
            Me.BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub
End Class
