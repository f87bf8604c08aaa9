''' <summary>
''' Edits the lanlafen_ci_reorgcredit table in a grid that is bound through a binding source to a
''' typed dataset, which the table adapter fills when the form loads. Saving validates the input,
''' commits pending edits, writes every dataset change through the table adapter manager, then
''' refills the table and puts the cursor back where it was. When the table is empty on first show,
''' a blank row is started. Grid data errors are cancelled and shown in a message box.
''' </summary>
Public Class CIReorgCreditSetupForm

    Private Sub Lanlafen_ci_reorgcreditBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_ci_reorgcreditBindingNavigatorSaveItem.Click
        ' The cursor position is captured before saving because the refill rebuilds the grid rows
        ' and loses the current cell.
        Dim colIndex, rowIndex As Integer
        If (Lanlafen_ci_reorgcreditBindingSource.List.Count > 0) Then 'ok remember
            rowIndex = Lanlafen_ci_reorgcreditDataGridView.CurrentCell.RowIndex
            colIndex = Lanlafen_ci_reorgcreditDataGridView.CurrentCell.ColumnIndex
        End If

        ' If validation of the focused control fails, nothing is saved and the user stays on the
        ' invalid value.
        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid edit ends first, then the binding source edit, so the value being typed
            ' reaches the row before UpdateAll reads the dataset.
            Me.Lanlafen_ci_reorgcreditDataGridView.EndEdit()
            Lanlafen_ci_reorgcreditBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CIReorgCreditDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' The dataset keeps its unsaved changes and is not refilled, so the user can correct
            ' the input and save again.
            Exit Sub
        End Try
        Me.Lanlafen_ci_reorgcreditTableAdapter.Fill(Me.CIReorgCreditDataSet.lanlafen_ci_reorgcredit)
        Lanlafen_ci_reorgcreditDataGridView.Refresh()
        Application.DoEvents()

        If (Lanlafen_ci_reorgcreditBindingSource.List.Count > 0) Then 'ok restore
            ' This clamps the row if the row count shrank: a saved row index of 9 with 8 rows
            ' after the refill becomes 7.
            If rowIndex >= Lanlafen_ci_reorgcreditDataGridView.RowCount Then rowIndex = Lanlafen_ci_reorgcreditDataGridView.RowCount - 1
            Lanlafen_ci_reorgcreditDataGridView.CurrentCell = Lanlafen_ci_reorgcreditDataGridView(colIndex, rowIndex)
            Lanlafen_ci_reorgcreditDataGridView.FirstDisplayedCell = Lanlafen_ci_reorgcreditDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub CIReorgCreditSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_ci_reorgcreditTableAdapter.Fill(Me.CIReorgCreditDataSet.lanlafen_ci_reorgcredit)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub CIReorgCreditSetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Lanlafen_ci_reorgcreditDataGridView.Focus()
        Application.DoEvents()

        If (CIReorgCreditDataSet.lanlafen_ci_reorgcredit.Rows.Count = 0) Then
            ' Starts a blank row so the user can type into an empty table straight away.
            Me.Lanlafen_ci_reorgcreditBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
    End Sub

    Private Sub Lanlafen_ci_reorgcreditDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_ci_reorgcreditDataGridView.CellContentClick
    End Sub

    Private Sub Lanlafen_ci_reorgcreditDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_ci_reorgcreditDataGridView.DataError
        ' Handling this event replaces the grid's default error dialog, and Cancel keeps the bad
        ' value from being committed.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

End Class
