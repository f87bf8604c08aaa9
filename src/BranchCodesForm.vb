''' <summary>
''' Windows Forms editor for the lanlafen_branch_codes table. On load the table adapter fills the
''' dataset, which the binding source feeds to the grid. The save button pushes pending edits back
''' through the TableAdapterManager, reloads the table and returns the cursor to where it was. If
''' the table is empty once the form is shown, a blank row is added so typing can start at once.
''' Grid conversion errors are cancelled and reported in a message box, and ToolStripButton1 closes
''' the form.
''' </summary>
Public Class BranchCodesForm

    Private Sub Lanlafen_branch_codesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_branch_codesBindingNavigatorSaveItem.Click
        Dim colIndex As Integer
        Dim rowIndex As Integer
        If Me.Lanlafen_branch_codesBindingSource.List.Count > 0 Then
            ' The cell position is read only when rows exist, since the grid may have no current
            ' cell otherwise; with no rows both indexes stay 0.
            rowIndex = Me.Lanlafen_branch_codesDataGridView.CurrentCell.RowIndex
            colIndex = Me.Lanlafen_branch_codesDataGridView.CurrentCell.ColumnIndex
        End If
        ' Validate commits the focused control's value, and the save is abandoned if that fails.
        If Not Me.Validate() Then Exit Sub
        Try
            Me.Lanlafen_branch_codesDataGridView.EndEdit()
            Me.Lanlafen_branch_codesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Lanlafen_branchcodesDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' Refilling rebinds the grid and resets the current cell, which is why the position was
        ' captured beforehand.
        Me.Lanlafen_branch_codesTableAdapter.Fill(Me.Lanlafen_branchcodesDataSet.lanlafen_branch_codes)
        Me.Lanlafen_branch_codesDataGridView.Refresh()
        Application.DoEvents()
        If Lanlafen_branch_codesBindingSource.List.Count > 0 Then
            ' If rows were removed, the saved row is clamped to the last row: with the cursor on
            ' row 5 and 4 rows left, rowIndex becomes 3.
            If rowIndex >= Me.Lanlafen_branch_codesDataGridView.RowCount Then rowIndex = Me.Lanlafen_branch_codesDataGridView.RowCount - 1
            Me.Lanlafen_branch_codesDataGridView.CurrentCell = Me.Lanlafen_branch_codesDataGridView.Item(colIndex, rowIndex)
            Me.Lanlafen_branch_codesDataGridView.FirstDisplayedCell = Me.Lanlafen_branch_codesDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub BranchCodesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_branch_codesTableAdapter.Fill(Me.Lanlafen_branchcodesDataSet.lanlafen_branch_codes)
        Application.DoEvents()
    End Sub

    Private Sub BranchCodesForm_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Lanlafen_branch_codesDataGridView.Focus()
        Application.DoEvents()
        ' An empty table gets a new row so the grid opens ready for input.
        If Me.Lanlafen_branchcodesDataSet.lanlafen_branch_codes.Rows.Count = 0 Then
            Me.Lanlafen_branch_codesBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub Lanlafen_branch_codesDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Lanlafen_branch_codesDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_branch_codesDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Lanlafen_branch_codesDataGridView.DataError
        ' Cancelling rejects the value that could not be converted, and the message shows the
        ' reason.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub
End Class
