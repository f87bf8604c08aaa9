Imports MySql.Data.MySqlClient

''' <summary>
''' Edits the lanlafen_bd_yesno lookup table. Each save writes all changes and then reloads the
''' table from the database.
''' </summary>
Public Class BDYesNoSetupForm

    'Form Control Events

    Private Sub Lanlafen_bd_yesnoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_bd_yesnoBindingNavigatorSaveItem.Click

        Dim rowIndex, colIndex As Integer

        'Grab coordinates
        If Lanlafen_bd_yesnoBindingSource.List.Count > 0 Then
            rowIndex = Lanlafen_bd_yesnoDataGridView.CurrentCell.RowIndex
            colIndex = Lanlafen_bd_yesnoDataGridView.CurrentCell.ColumnIndex
        End If

        'Proceed with saving
        If Not Me.Validate() Then Return
        Try
            Me.Lanlafen_bd_yesnoDataGridView.EndEdit()
            ' Commits the edit still open in the grid, so UpdateAll also sends that row.
            Me.Lanlafen_bd_yesnoBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BDYesNoDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' ClearBeforeFill is True, so the table is emptied and reloaded; the grid then shows the
        ' rows as stored.
        Me.Lanlafen_bd_yesnoTableAdapter.Fill(Me.BDYesNoDataSet.lanlafen_bd_yesno)
        Lanlafen_bd_yesnoDataGridView.Refresh()
        Application.DoEvents()

        'Restore position
        If Lanlafen_bd_yesnoBindingSource.List.Count > 0 Then
            ' Row and column are plain positions, not keys, so this selects whatever row sits at
            ' that index after the reload.
            If rowIndex >= Me.Lanlafen_bd_yesnoDataGridView.RowCount Then rowIndex = Me.Lanlafen_bd_yesnoDataGridView.RowCount - 1
            Me.Lanlafen_bd_yesnoDataGridView.CurrentCell = Me.Lanlafen_bd_yesnoDataGridView.Item(colIndex, rowIndex)
            Me.Lanlafen_bd_yesnoDataGridView.FirstDisplayedCell = Me.Lanlafen_bd_yesnoDataGridView.CurrentCell
        End If

        'Confirmation Messagebox
        MsgBox("Records saved successfully!", vbOKOnly + vbInformation)

    End Sub

    Private Sub BDYesNoSetupForm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        'Load data to datagridview
        Me.Lanlafen_bd_yesnoTableAdapter.Fill(Me.BDYesNoDataSet.lanlafen_bd_yesno)
        Application.DoEvents()

    End Sub

    Private Sub CloseToolStripButton_Click(sender As Object, e As System.EventArgs) Handles CloseToolStripButton.Click

        Me.Close()

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click


    End Sub

    Private Sub Lanlafen_bd_yesnoDataGridView_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_bd_yesnoDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_bd_yesnoDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_bd_yesnoDataGridView.DataError

        ' With this handler set, the grid shows the error message instead of its own dialog for a bad cell value.
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
        e.Cancel = True 'Keep the cell in edit until corrected

    End Sub

    Private Sub BDYesNoSetupForm_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Lanlafen_bd_yesnoDataGridView.Focus()
        Application.DoEvents()

        'For empty tables
        If BDYesNoDataSet.lanlafen_bd_yesno.Rows.Count = 0 Then
            Me.Lanlafen_bd_yesnoBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

End Class
