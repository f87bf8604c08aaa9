''' <summary>
''' A Windows Forms setup screen for the lanlafen_cn_contracttype table: Load fills a typed dataset
''' shown in a bound grid, and the save button writes edits back through the TableAdapterManager.
''' Shown puts focus on the grid and, when the table is empty, adds a blank row so entry can start
''' at once. After a successful save the table is reloaded and the user's grid position is restored.
''' Grid data errors are cancelled and shown in a message box.
''' </summary>
Public Class CNContractTypeSetupForm
    Private Sub Lanlafen_cn_contracttypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_cn_contracttypeBindingNavigatorSaveItem.Click
        Dim columnIdx, rowIdx As Integer

        ' The cell position is saved before saving the data because the refill below rebuilds the
        ' rows; with no rows, both indexes stay 0.
        If Lanlafen_cn_contracttypeBindingSource.List.Count > 0 Then
            rowIdx = Lanlafen_cn_contracttypeDataGridView.CurrentCell.RowIndex
            columnIdx = Lanlafen_cn_contracttypeDataGridView.CurrentCell.ColumnIndex
        End If
        ' If validation of the focused control fails, nothing is saved and no message is shown.
        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid and then the binding source end their edits so the pending cell value
            ' reaches the dataset before UpdateAll sends the changes.
            Me.Lanlafen_cn_contracttypeDataGridView.EndEdit()
            Me.Lanlafen_cn_contracttypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CNContractTypeDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' The dataset is not refilled on failure, so the unsaved edits stay in the grid to be
            ' corrected.
            Exit Sub
        End Try
        Me.Lanlafen_cn_contracttypeTableAdapter.Fill(Me.CNContractTypeDataSet.lanlafen_cn_contracttype)
        Lanlafen_cn_contracttypeDataGridView.Refresh()
        ' DoEvents lets the grid process its pending messages after the refill, before the current
        ' cell is moved.
        Application.DoEvents()
        If Lanlafen_cn_contracttypeBindingSource.List.Count > 0 Then
            ' Puts the user back on the cell saved above, or the last row if fewer remain, and scrolls it into view.
            If rowIdx >= Lanlafen_cn_contracttypeDataGridView.Rows.Count Then rowIdx = Lanlafen_cn_contracttypeDataGridView.Rows.Count - 1
            ' For example, if the user was on row 5 and only 4 rows come back, rowIdx becomes 3.
            Lanlafen_cn_contracttypeDataGridView.CurrentCell = Lanlafen_cn_contracttypeDataGridView(columnIdx, rowIdx)
            Lanlafen_cn_contracttypeDataGridView.FirstDisplayedCell = Lanlafen_cn_contracttypeDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub CNContractTypeSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_cn_contracttypeTableAdapter.Fill(Me.CNContractTypeDataSet.lanlafen_cn_contracttype)

        Application.DoEvents()

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub CNContractTypeSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Lanlafen_cn_contracttypeDataGridView.Focus()
        Application.DoEvents()
        If CNContractTypeDataSet.lanlafen_cn_contracttype.Rows.Count = 0 Then
            ' AddNew puts a blank row into the empty table so the grid has a row to type into.
            Me.Lanlafen_cn_contracttypeBindingSource.AddNew()
            Me.BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Lanlafen_cn_contracttypeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_cn_contracttypeDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_cn_contracttypeDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_cn_contracttypeDataGridView.DataError
        ' Suppress error because we dont handle error for example of value more than 2 digit when input field max length is 2
        e.Cancel = True
        ' The exception message is shown instead of the grid's default error dialog.
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub
End Class
