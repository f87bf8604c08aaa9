''' <summary>
''' Edits the lanlafen_id_identtype table in a grid: loading fills the dataset through the table
''' adapter, and saving commits pending edits and writes every change back through
''' TableAdapterManager. After a successful save the table is refilled and the cursor is put back on
''' the previous cell, clamped to the new row count. When the form opens on an empty table, a blank
''' row is started for immediate entry. Grid data errors are cancelled and reported in a message
''' box.
''' </summary>
Public Class IdenTypeSetupForm

    Private Sub Lanlafen_id_identtypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_identtypeBindingNavigatorSaveItem.Click
        Dim col As Integer
        Dim row As Integer

        ' The cell position is captured before saving because Fill rebuilds the rows; with no
        ' rows, row and col stay 0.
        If (Lanlafen_id_identtypeBindingSource.List.Count > 0) Then
            row = Lanlafen_id_identtypeDataGridView.CurrentCell.RowIndex
            col = Lanlafen_id_identtypeDataGridView.CurrentCell.ColumnIndex
        End If

        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid commits its cell first, then the binding source commits to the DataRow, so
            ' UpdateAll sees the last edit.
            Me.Lanlafen_id_identtypeDataGridView.EndEdit()
            Me.Lanlafen_id_identtypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.IdenTypeDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Returning before the refill keeps the unsaved edits visible for correction.
            Exit Sub
        End Try

        ' refresh the table and set the focus on the same record or on the first record
        Me.Lanlafen_id_identtypeTableAdapter.Fill(Me.IdenTypeDataSet.lanlafen_id_identtype)
        Me.Lanlafen_id_identtypeDataGridView.Refresh()
        Application.DoEvents()

        If (Lanlafen_id_identtypeBindingSource.List.Count > 0) Then
            ' If row was 7 but the grid now has 5 rows, row becomes 4.
            If row >= Me.Lanlafen_id_identtypeDataGridView.RowCount Then row = Me.Lanlafen_id_identtypeDataGridView.RowCount - 1
            Me.Lanlafen_id_identtypeDataGridView.CurrentCell = Me.Lanlafen_id_identtypeDataGridView(col, row)
            Me.Lanlafen_id_identtypeDataGridView.FirstDisplayedCell = Me.Lanlafen_id_identtypeDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub IdenTypeSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_id_identtypeTableAdapter.Fill(Me.IdenTypeDataSet.lanlafen_id_identtype)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' rest of the code on this sub gets called automatically by DataSet.
    End Sub

    Private Sub Lanlafen_id_identtypeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_id_identtypeDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_id_identtypeDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_identtypeDataGridView.DataError
        ' Cancelling rejects the bad value instead of committing it.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub IdenTypeSetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Lanlafen_id_identtypeDataGridView.Focus()
        Application.DoEvents()
        If (Me.IdenTypeDataSet.lanlafen_id_identtype.Rows.Count = 0) Then
            ' Calling the add-new handler directly runs the same path as the toolbar button.
            Me.Lanlafen_id_identtypeBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub
End Class
