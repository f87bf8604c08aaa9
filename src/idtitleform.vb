''' <summary>
''' Editing form for the lanlafen_id_title table. On load, the table adapter fills the dataset, and
''' the grid edits it through the binding source. The navigator's save button commits every pending
''' change through the table adapter manager. It then refills the table from the database and puts
''' the grid's current cell back at the same row and column, clamped to the new row count. Grid data
''' errors are cancelled and shown in a message box.
''' </summary>
Public Class IDTitleForm
    Private Sub Lanlafen_id_titleBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_titleBindingNavigatorSaveItem.Click
        Dim current_row_idx As Integer
        Dim current_col_idx As Integer
        ' The position is read only when rows exist; otherwise both indexes stay 0 and the restore
        ' step below is skipped.
        If Lanlafen_id_titleBindingSource.List.Count > 0 Then
            current_row_idx = Me.Lanlafen_id_titleDataGridView.CurrentCell.RowIndex
            current_col_idx = Me.Lanlafen_id_titleDataGridView.CurrentCell.ColumnIndex
        End If
        ' Validate runs pending control validation, and a failure stops the save before any edit
        ' is committed.
        If Not Me.Validate() Then Exit Sub
        Try
            Me.Lanlafen_id_titleDataGridView.EndEdit()
            Me.Lanlafen_id_titleBindingSource.EndEdit()
            ' If this throws, the catch returns before the refill, so the unsaved edits stay in
            ' the grid for correction.
            Me.TableAdapterManager.UpdateAll(Me.Lanlafen_id_titleDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' refresh values
        Lanlafen_id_titleTableAdapter.Fill(Lanlafen_id_titleDataSet.lanlafen_id_title)
        Lanlafen_id_titleDataGridView.Refresh()
        Application.DoEvents()
        If Lanlafen_id_titleBindingSource.List.Count > 0 Then
            ' The refill can return fewer rows: with row 7 selected and 5 rows back, the selection
            ' moves to row 4.
            If current_row_idx >= Lanlafen_id_titleDataGridView.RowCount Then current_row_idx = Lanlafen_id_titleDataGridView.RowCount - 1
            Lanlafen_id_titleDataGridView.CurrentCell = Lanlafen_id_titleDataGridView.Item(current_col_idx, current_row_idx)
            Lanlafen_id_titleDataGridView.FirstDisplayedCell = Lanlafen_id_titleDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub IDTitleForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_id_titleTableAdapter.Fill(Me.Lanlafen_id_titleDataSet.lanlafen_id_title)
        Application.DoEvents()
    End Sub

    Private Sub IDTitleForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' show values
        Me.Lanlafen_id_titleDataGridView.Focus()
        Application.DoEvents()
    End Sub

    Private Sub Lanlafen_id_titleDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_titleDataGridView.DataError
        ' Cancelling stops the grid's default error dialog, so only this message box is shown.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub
End Class
