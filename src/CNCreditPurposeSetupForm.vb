''' <summary>
''' A Windows Forms editor for the lanlafen_cn_creditpurpose table: Load fills the dataset through
''' the table adapter, the grid edits it through the binding source, and the navigator's save button
''' writes changes back with the TableAdapterManager. After a successful save the table is refilled
''' and the earlier current cell is restored. When the form is shown with an empty table, a blank
''' row is started so typing can begin at once.
''' </summary>
Public Class CNCreditPurposeSetupForm

    Private Sub Lanlafen_cn_creditpurposeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_cn_creditpurposeBindingNavigatorSaveItem.Click
        Dim colIndex As Integer
        Dim rowIndex As Integer
        ' The current cell is read only when rows exist; otherwise rowIndex and colIndex stay 0.
        If Me.Lanlafen_cn_creditpurposeBindingSource.List.Count > 0 Then
            rowIndex = Me.Lanlafen_cn_creditpurposeDataGridView.CurrentCell.RowIndex
            colIndex = Me.Lanlafen_cn_creditpurposeDataGridView.CurrentCell.ColumnIndex
        End If
        ' If validation of the focused control fails, nothing is committed or saved.
        If Not Me.Validate() Then Exit Sub
        Try
            ' Ending the edit on the grid and then on the binding source pushes any half-typed
            ' cell into its DataRow, so UpdateAll sends it too.
            Me.Lanlafen_cn_creditpurposeDataGridView.EndEdit()
            Me.Lanlafen_cn_creditpurposeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CNCreditPurposeDataSet)
        Catch ex As Exception
            ' Returning here skips the refill, so unsaved edits stay in the dataset and the save
            ' can be retried.
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        Me.Lanlafen_cn_creditpurposeTableAdapter.Fill(Me.CNCreditPurposeDataSet.lanlafen_cn_creditpurpose)
        Me.Lanlafen_cn_creditpurposeDataGridView.Refresh()
        System.Windows.Forms.Application.DoEvents()
        If Me.Lanlafen_cn_creditpurposeBindingSource.List.Count > 0 Then
            ' Fill with ClearBeforeFill rebuilds every row, so the cell position taken before
            ' saving is put back by index (kept within the rows now present) and scrolled into view.
            rowIndex = Math.Min(rowIndex, Me.Lanlafen_cn_creditpurposeDataGridView.RowCount - 1)
            ' If row 5 was current and only 4 rows remain after the refill, the clamp above moves
            ' the selection to row 3.
            Me.Lanlafen_cn_creditpurposeDataGridView.CurrentCell = Me.Lanlafen_cn_creditpurposeDataGridView.Item(colIndex, rowIndex)
            Me.Lanlafen_cn_creditpurposeDataGridView.FirstDisplayedCell = Me.Lanlafen_cn_creditpurposeDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub CNCreditPurposeSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_cn_creditpurposeTableAdapter.Fill(Me.CNCreditPurposeDataSet.lanlafen_cn_creditpurpose)
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub CNCreditPurposeSetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Lanlafen_cn_creditpurposeDataGridView.Focus()
        System.Windows.Forms.Application.DoEvents()
        ' With no rows, AddNew starts an empty row; the add-item handler it calls has no body.
        If Me.CNCreditPurposeDataSet.lanlafen_cn_creditpurpose.Rows.Count = 0 Then
            Me.Lanlafen_cn_creditpurposeBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Lanlafen_cn_creditpurposeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_cn_creditpurposeDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_cn_creditpurposeDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_cn_creditpurposeDataGridView.DataError
        ' Handling this event replaces the grid's default error dialog with this message box.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub
End Class
