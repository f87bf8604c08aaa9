''' <summary>
''' Loads the lanlafen_id_country table into a typed dataset shown in a bound grid, and writes edits
''' back through the table adapter manager. Load fills the table, and Shown adds a blank row when
''' the table is empty. Save validates, commits pending edits, sends all changes, reloads from the
''' database and then restores the grid's cursor position. Grid data errors are reported in a
''' message box.
''' </summary>
Public Class CountryForm

    Private Sub Lanlafen_id_countryBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_countryBindingNavigatorSaveItem.Click

        ' Retain the last selected cell on save
        Dim currColumnPosition, currRowPosition As Integer
        ' CurrentCell is Nothing when the list is empty, so both positions stay 0 in that case.
        If (Me.Lanlafen_id_countryBindingSource.List.Count > 0) Then
            currRowPosition = Me.Lanlafen_id_countryDataGridView.CurrentCell.RowIndex
            currColumnPosition = Me.Lanlafen_id_countryDataGridView.CurrentCell.ColumnIndex
        End If

        ' Validate returns False when a control's validation cancels, and nothing is saved.
        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid's EndEdit pushes the cell value into the binding source, whose EndEdit then
            ' commits the row to the DataTable, so UpdateAll sees it.
            Me.Lanlafen_id_countryDataGridView.EndEdit()
            Me.Lanlafen_id_countryBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CountryDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' On failure the unsaved changes stay in the dataset and no reload happens.
            Exit Sub
        End Try

        ' Refilling replaces the rows with the database contents, so values set by the database
        ' become visible.
        Me.Lanlafen_id_countryTableAdapter.Fill(Me.CountryDataSet.lanlafen_id_country)
        Me.Lanlafen_id_countryDataGridView.Refresh()

        'go back to previously selected cell
        Application.DoEvents()
        If (Me.Lanlafen_id_countryBindingSource.List.Count > 0) Then
            ' The saved indices are grid positions, not record keys, so after the reload the same
            ' position is selected, whichever row now sits there, or the last row if fewer remain.
            currRowPosition = Math.Min(currRowPosition, Me.Lanlafen_id_countryDataGridView.RowCount - 1)
            ' The column index is reused unchanged, while the row is clamped.
            Me.Lanlafen_id_countryDataGridView.CurrentCell = Me.Lanlafen_id_countryDataGridView.Item(currColumnPosition, currRowPosition)
            Me.Lanlafen_id_countryDataGridView.FirstDisplayedCell = Me.Lanlafen_id_countryDataGridView.CurrentCell
        End If


        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub CountryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load the data from the dataset to the datagrid
        Me.Lanlafen_id_countryTableAdapter.Fill(Me.CountryDataSet.lanlafen_id_country)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        ' Close the window
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Lanlafen_id_countryDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_id_countryDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_id_countryDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_countryDataGridView.DataError
        ' Handling this event shows this message in place of the grid's default error dialog.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub CountryForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Lanlafen_id_countryDataGridView.Focus()
        Application.DoEvents()
        'if no rows then add new
        If Me.CountryDataSet.lanlafen_id_country.Rows.Count = 0 Then
            ' An empty table gets one blank row, so the grid opens ready for input.
            Me.Lanlafen_id_countryBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub
End Class
