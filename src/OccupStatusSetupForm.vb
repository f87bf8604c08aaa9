''' <summary>
''' A setup form for occupation status records. On load, the table adapter fills the dataset table
''' that the grid is bound to. Saving commits pending grid edits, writes every change through the
''' table adapter manager, reloads the table and puts the cursor back near the cell it was on. When
''' the table is still empty once the form is shown, a blank row is added for the user to fill in.
''' </summary>
Public Class OccupStatusSetupForm


    Private Sub Lanlafen_id_occupstatusBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_occupstatusBindingNavigatorSaveItem.Click
        ' Get current row and column numbers
        Dim selected_row, selected_column As Integer
        ' The cell position is taken before saving because the reload that follows rebinds the
        ' grid. With no rows, both values stay 0 and are not used afterwards.
        If Lanlafen_id_occupstatusBindingSource.List.Count > 0 Then
            selected_row = Lanlafen_id_occupstatusDataGridView.CurrentCell.RowIndex
            selected_column = Lanlafen_id_occupstatusDataGridView.CurrentCell.ColumnIndex
        End If

        ' Update record & refresh data grid view
        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid's edit is ended before the binding source's, so the value being typed
            ' reaches the dataset row before UpdateAll runs.
            Me.Lanlafen_id_occupstatusDataGridView.EndEdit()
            Me.Lanlafen_id_occupstatusBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.OccupStatusDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Leaving here skips the reload, so unsaved edits stay in the dataset and can be fixed
            ' and saved again.
            Exit Sub
        End Try
        Lanlafen_id_occupstatusTableAdapter.Fill(OccupStatusDataSet.lanlafen_id_occupstatus)
        Me.Lanlafen_id_occupstatusDataGridView.Refresh()

        ' Reset current cell position to previous value
        ' Responds to MDI Forms re-render in Windows 7 - Aero 
        System.Windows.Forms.Application.DoEvents()
        If Lanlafen_id_occupstatusBindingSource.List.Count > 0 Then
            ' Rows can disappear on reload. For example, if row 6 was selected and the grid now
            ' has 5 rows, the index is clamped to 4.
            If selected_row >= Me.Lanlafen_id_occupstatusDataGridView.RowCount Then selected_row = Me.Lanlafen_id_occupstatusDataGridView.RowCount - 1
            Me.Lanlafen_id_occupstatusDataGridView.CurrentCell = Lanlafen_id_occupstatusDataGridView(selected_column, selected_row)
            Me.Lanlafen_id_occupstatusDataGridView.FirstDisplayedCell = Me.Lanlafen_id_occupstatusDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub OccupStatusSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_id_occupstatusTableAdapter.Fill(Me.OccupStatusDataSet.lanlafen_id_occupstatus)
        ' Responds to MDI Forms re-render in Windows 7 - Aero 
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub Lanlafen_id_occupstatusDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_id_occupstatusDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_id_occupstatusDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_occupstatusDataGridView.DataError
        ' Cancelling stops the grid from raising the bad-value exception itself, and the message
        ' is shown instead.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
        Exit Sub

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
    End Sub

    Private Sub OccupStatusSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        'Set focus on datagridview
        Lanlafen_id_occupstatusDataGridView.Focus()
        System.Windows.Forms.Application.DoEvents()

        ' If no rows in dataset, add a new record
        If OccupStatusDataSet.lanlafen_id_occupstatus.Rows.Count = 0 Then
            ' The new row is added through the binding source so that it becomes the grid's
            ' current row.
            Me.Lanlafen_id_occupstatusBindingSource.AddNew()
            Me.BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub
End Class
