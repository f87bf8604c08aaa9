''' <summary>
''' Edits the lanlafen_id_psoc table of PSOCDataSet in a grid that is bound to it through a binding
''' source. Load fills the table from the database, and Shown focuses the grid and starts a new row
''' when the table is empty. Saving commits the pending grid edits, writes every change through the
''' table adapter manager, reloads the table and returns the cursor to its former position. Grid
''' data errors are cancelled and reported in a message box.
''' </summary>
Public Class PSOCSetupForm
    Private Sub Lanlafen_id_psocBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_psocBindingNavigatorSaveItem.Click
        Dim _row As Integer
        Dim _column As Integer

        'Capture current cell before refreshing dataset
        If Lanlafen_id_psocBindingSource.List.Count > 0 Then
            _row = Lanlafen_id_psocDataGridView.CurrentCell.RowIndex
            _column = Lanlafen_id_psocDataGridView.CurrentCell.ColumnIndex
        End If

        ' Refresh DataGrid
        If Not Me.Validate() Then Exit Sub
        Try
            Me.Lanlafen_id_psocDataGridView.EndEdit()
            Me.Lanlafen_id_psocBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.PSOCDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' Reloading replaces the rows from the database, so the position captured earlier must be
        ' reapplied afterwards.
        Me.Lanlafen_id_psocTableAdapter.Fill(Me.PSOCDataSet.lanlafen_id_psoc)
        Me.Lanlafen_id_psocDataGridView.Refresh()
        Application.DoEvents()
        If Lanlafen_id_psocBindingSource.List.Count > 0 Then
            ' Puts the user back on the cell, by row and column position, that was current before
            ' the save, or on the last row if fewer rows remain.
            If _row >= Lanlafen_id_psocDataGridView.Rows.Count Then
                _row = Lanlafen_id_psocDataGridView.Rows.Count - 1
            End If
            Lanlafen_id_psocDataGridView.CurrentCell = Lanlafen_id_psocDataGridView(_column, _row)
            Lanlafen_id_psocDataGridView.FirstDisplayedCell = Lanlafen_id_psocDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub
    Private Sub PSOCSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_id_psocTableAdapter.Fill(Me.PSOCDataSet.lanlafen_id_psoc)

        ' Process all remaining windows messages
        ' so that form is completely rendered before proceeding
        Application.DoEvents()
    End Sub


    Private Sub Lanlafen_id_psocDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_id_psocDataGridView.CellContentClick

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Lanlafen_id_psocDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_psocDataGridView.DataError
        ' Cancelling keeps the grid from throwing for the bad value, and the exception's message
        ' is shown instead.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

  
    Private Sub PSOCSetupForm_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        Lanlafen_id_psocDataGridView.Focus()
        Application.DoEvents()

        ' An empty table gets a new row at once, so the user can start typing without pressing
        ' Add.
        If (Me.PSOCDataSet.lanlafen_id_psoc.Rows.Count = 0) Then
            Me.Lanlafen_id_psocBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub
End Class
