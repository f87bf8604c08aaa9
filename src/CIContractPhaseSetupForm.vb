' Edits one table of contract phases in a grid. Loading fills the dataset through the table
' adapter, and saving pushes changes through the TableAdapterManager. After a save the table is
' filled again and the user's cell position is put back. When the form is first shown on an empty
' table, a blank row is started; grid data errors are shown to the user and cancelled.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Public Class CIContractPhaseSetupForm

    Private Sub Lanlafen_ci_contractphaseBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles Lanlafen_ci_contractphaseBindingNavigatorSaveItem.Click
        ' The current cell is remembered before the save, because the refill below rebuilds the
        ' grid's rows. If the list is empty, row and col stay 0.
        Dim row As Integer
        Dim col As Integer
        If Lanlafen_ci_contractphaseBindingSource.List.Count > 0 Then
            row = Lanlafen_ci_contractphaseDataGridView.CurrentCell.RowIndex
            col = Lanlafen_ci_contractphaseDataGridView.CurrentCell.ColumnIndex
        End If
        If Not Me.Validate() Then Exit Sub
        Try
            ' Both EndEdit calls commit any pending edit to the dataset first, so UpdateAll sees
            ' the value still in the cell being edited.
            Me.Lanlafen_ci_contractphaseDataGridView.EndEdit()
            Me.Lanlafen_ci_contractphaseBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CIContractPhaseDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' If the update fails, the method leaves before the refill, so the user's unsaved
            ' edits stay in the grid.
            Exit Sub
        End Try
        ' The table is filled again so the grid shows the database's copy of the rows, including
        ' any values the database set.
        Me.Lanlafen_ci_contractphaseTableAdapter.Fill(Me.CIContractPhaseDataSet.lanlafen_ci_contractphase)
        Me.Lanlafen_ci_contractphaseDataGridView.Refresh()
        Application.DoEvents()
        If Lanlafen_ci_contractphaseBindingSource.List.Count > 0 Then
            ' If the refill gives fewer rows, the saved index is clamped to the last row. For
            ' example, with row 7 and RowCount 5, row becomes 4.
            If row >= Me.Lanlafen_ci_contractphaseDataGridView.RowCount Then row = Me.Lanlafen_ci_contractphaseDataGridView.RowCount - 1
            Me.Lanlafen_ci_contractphaseDataGridView.CurrentCell = Me.Lanlafen_ci_contractphaseDataGridView.Item(col, row)
            Me.Lanlafen_ci_contractphaseDataGridView.FirstDisplayedCell = Me.Lanlafen_ci_contractphaseDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub CIContractPhaseSetupForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_ci_contractphaseTableAdapter.Fill(Me.CIContractPhaseDataSet.lanlafen_ci_contractphase)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub CIContractPhaseSetupForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.Lanlafen_ci_contractphaseDataGridView.Focus()
        Application.DoEvents()
        ' Starts a blank row only when the table loaded with no rows, so the user can begin typing
        ' at once.
        If Me.CIContractPhaseDataSet.lanlafen_ci_contractphase.Rows.Count = 0 Then
            Me.Lanlafen_ci_contractphaseBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub Lanlafen_ci_contractphaseDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_ci_contractphaseDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_ci_contractphaseDataGridView_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_ci_contractphaseDataGridView.DataError
        ' Handling this event stops the grid's default error dialog, and cancelling keeps the user
        ' in the bad cell, so the user is told what was wrong with the value.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub
End Class
