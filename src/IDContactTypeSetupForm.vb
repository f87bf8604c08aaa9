''' <summary>
''' Edits a contact-type table in a grid that is bound, through a binding source, to a typed
''' dataset. Load fills the table, and Shown adds a blank row when the table is empty. Save
''' remembers the current cell, commits the grid's pending edits and writes every change through the
''' table adapter manager. It then refills the table and restores the remembered cell, clamped to
''' the new row count.
''' </summary>
Public Class IDContactTypeSetupForm
    Private Sub Lanlafen_id_contacttypeBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_contacttypeBindingNavigatorSaveItem.Click

        ' Both stay 0 when the list is empty, so the reselect below falls back to cell (0, 0) if
        ' rows exist after the refill.
        Dim col As Integer, row As Integer

        If Lanlafen_id_contacttypeBindingSource.List.Count > 0 Then
            'row index
            row = Lanlafen_id_contacttypeDataGridView.CurrentCell.RowIndex
            'column index -> zero based
            col = Lanlafen_id_contacttypeDataGridView.CurrentCell.ColumnIndex
        End If
        ' A failed validation of the focused control stops the save before anything is committed.
        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid edit must end before the binding source edit, so the typed value reaches
            ' the dataset row that UpdateAll reads.
            Me.Lanlafen_id_contacttypeDataGridView.EndEdit()
            Me.Lanlafen_id_contacttypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.IDContactTypeDataSet)
        Catch ex As Exception
            ' On failure the dataset keeps its unsaved changes, because no refill happens.
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' The refill reloads the rows from the database, so the row count can differ from before
        ' the save.
        Me.Lanlafen_id_contacttypeTableAdapter.Fill(Me.IDContactTypeDataSet.lanlafen_id_contacttype)
        Lanlafen_id_contacttypeDataGridView.Refresh()
        Application.DoEvents()

        If Lanlafen_id_contacttypeBindingSource.List.Count > 0 Then
            ' reselect the previous cell (can't select the entire row in the data grid since we need to allow editing)
            If row >= Lanlafen_id_contacttypeDataGridView.RowCount Then row = Lanlafen_id_contacttypeDataGridView.RowCount - 1
            ' Example: if row 5 was current and 4 rows remain after the refill, row becomes 3.
            Lanlafen_id_contacttypeDataGridView.CurrentCell = Lanlafen_id_contacttypeDataGridView(col, row)
            Lanlafen_id_contacttypeDataGridView.FirstDisplayedCell = Lanlafen_id_contacttypeDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub IDContactTypeSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_id_contacttypeTableAdapter.Fill(Me.IDContactTypeDataSet.lanlafen_id_contacttype)
        Application.DoEvents()
    End Sub


    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub


    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub


    'Datagridview ID Contact Type
    Private Sub Lanlafen_id_contacttypeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_id_contacttypeDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_id_contacttypeDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_contacttypeDataGridView.DataError
        ' Cancelling the operation that raised the error keeps the rejected value out of the row,
        ' and the user sees the reason.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub IDContactTypeSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Lanlafen_id_contacttypeDataGridView.Focus()
        Application.DoEvents()
        ' if table is empty - add a new row
        If IDContactTypeDataSet.lanlafen_id_contacttype.Rows.Count = 0 Then
            ' The new row gives the user a place to type the first entry.
            Me.Lanlafen_id_contacttypeBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub
End Class
