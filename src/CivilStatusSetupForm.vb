''' <summary>
''' Loads the civil status table into a data-bound grid, lets the user edit it and writes the
''' changes back through the table adapter manager. The load handler fills the table, and once the
''' form is shown an empty table gets a blank new row. Saving commits pending edits, pushes every
''' change, refills the table and then restores the previously selected cell. Grid data errors are
''' cancelled and shown as a message box.
''' </summary>
Public Class CivilStatusSetupForm

    Private Sub Lanlafen_id_civilstatusBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_civilstatusBindingNavigatorSaveItem.Click
        Dim selected_row As Integer
        Dim selected_col As Integer
        ' get current row and column position
        If Lanlafen_id_civilstatusBindingSource.List.Count > 0 Then
            ' The position is captured before the refill because Fill rebinds the grid. It is read
            ' only when the list has rows; otherwise both values stay 0.
            selected_row = Lanlafen_id_civilstatusDataGridView.CurrentCell.RowIndex
            selected_col = Lanlafen_id_civilstatusDataGridView.CurrentCell.ColumnIndex
        End If
        ' A failed validation of the focused control aborts the save before anything is written.
        If Not Me.Validate() Then Exit Sub
        Try
            ' Both EndEdit calls commit the cell and row being edited into the dataset, so
            ' UpdateAll sees them.
            Me.Lanlafen_id_civilstatusDataGridView.EndEdit()
            Me.Lanlafen_id_civilstatusBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CivilStatusDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' On failure the dataset keeps the unsaved edits and no refill happens.
            Exit Sub
        End Try
        Lanlafen_id_civilstatusTableAdapter.Fill(CivilStatusDataSet.lanlafen_id_civilstatus)
        Lanlafen_id_civilstatusDataGridView.Refresh()
        Application.DoEvents()
        ' reload current row position
        If Lanlafen_id_civilstatusBindingSource.List.Count > 0 Then
            ' The refill may return fewer rows: with row 5 selected and 4 rows left, the row
            ' becomes 3.
            If selected_row >= Lanlafen_id_civilstatusDataGridView.RowCount Then selected_row = Lanlafen_id_civilstatusDataGridView.RowCount - 1
            Lanlafen_id_civilstatusDataGridView.CurrentCell = Lanlafen_id_civilstatusDataGridView(selected_col, selected_row)
            Lanlafen_id_civilstatusDataGridView.FirstDisplayedCell = Lanlafen_id_civilstatusDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information, Nothing)

    End Sub

    Private Sub CivilStatusSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_id_civilstatusTableAdapter.Fill(Me.CivilStatusDataSet.lanlafen_id_civilstatus)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub CivilStatusSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Lanlafen_id_civilstatusDataGridView.Focus()
        Application.DoEvents()
        If Me.CivilStatusDataSet.lanlafen_id_civilstatus.Rows.Count = 0 Then
            ' An empty table starts with a new row so the first entry can be typed directly.
            Me.Lanlafen_id_civilstatusBindingSource.AddNew()
            Me.BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub Lanlafen_id_civilstatusDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_id_civilstatusDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_id_civilstatusDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_civilstatusDataGridView.DataError
        ' Cancelling stops the grid's default exception handling, and the message is shown
        ' instead.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub
End Class
