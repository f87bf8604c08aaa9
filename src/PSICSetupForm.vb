''' <summary>
''' Grid editor for the lanlafen_id_psic table; edits stay in PSICDataSet until Save writes them.
''' </summary>
Public Class PSICSetupForm

    ''' <summary>
    ''' Saves grid edits to the database, reloads the table, then puts the cursor back near where it
    ''' was.
    ''' </summary>
    Private Sub Lanlafen_id_psicBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_psicBindingNavigatorSaveItem.Click
        Dim row_index As Integer, col_index As Integer
        ' The cell position is recorded only when the list has rows; otherwise both indexes stay
        ' 0.
        If Me.Lanlafen_id_psicBindingSource.List.Count > 0 Then
            row_index = Me.Lanlafen_id_psicDataGridView.CurrentCell.RowIndex
            col_index = Me.Lanlafen_id_psicDataGridView.CurrentCell.ColumnIndex
        End If

        ' If the focused control fails validation, the save stops here and nothing is written.
        If Not Me.Validate() Then Exit Sub
        Try
            ' Both EndEdit calls push an unfinished cell or row edit into PSICDataSet; without
            ' them the last typed value would not reach UpdateAll.
            Me.Lanlafen_id_psicDataGridView.EndEdit()
            Me.Lanlafen_id_psicBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.PSICDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Exiting keeps the pending changes in the dataset and skips the reload, so the user
            ' can correct them and save again.
            Exit Sub
        End Try
        ' Reloading makes the grid show what the database now holds after the update.
        Me.Lanlafen_id_psicTableAdapter.Fill(Me.PSICDataSet.lanlafen_id_psic)
        Me.Lanlafen_id_psicDataGridView.Refresh()
        Application.DoEvents()

        If Me.Lanlafen_id_psicBindingSource.List.Count > 0 Then
            ' The reload may return fewer rows, so the row is clamped: a saved row_index of 4 with
            ' 3 rows becomes 2.
            If row_index >= Me.Lanlafen_id_psicDataGridView.RowCount Then row_index = Me.Lanlafen_id_psicDataGridView.RowCount - 1
            Me.Lanlafen_id_psicDataGridView.CurrentCell = Me.Lanlafen_id_psicDataGridView.Item(col_index, row_index)
            Me.Lanlafen_id_psicDataGridView.FirstDisplayedCell = Me.Lanlafen_id_psicDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub PSICSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_id_psicTableAdapter.Fill(Me.PSICDataSet.lanlafen_id_psic)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Lanlafen_id_psicDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_id_psicDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_id_psicDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_psicDataGridView.DataError
        ' Cancelling stops the grid from raising the error itself; the message is shown instead.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub PSICSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Lanlafen_id_psicDataGridView.Focus()
        Application.DoEvents()
        ' An empty table gets a blank new row at once, so the user can start typing.
        If Me.PSICDataSet.lanlafen_id_psic.Rows.Count = 0 Then
            Me.Lanlafen_id_psicBindingSource.AddNew()
            Me.BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub
End Class
