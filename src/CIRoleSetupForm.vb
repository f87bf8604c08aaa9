''' <summary>
''' Shows role rows from a table adapter in a bound grid and writes edits back to the database.
''' Loading fills the dataset table. Saving validates, commits pending grid and binding edits, sends
''' all changes through the table adapter manager, then refills the table and puts the cursor back
''' where it was. Once the form is shown, an empty table gets a new row started for entry. Grid data
''' errors are cancelled and reported in a message box.
''' </summary>
Public Class CIRoleSetupForm

    Private Sub Lanlafen_ci_roleBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_ci_roleBindingNavigatorSaveItem.Click
        Dim rowindex As Integer
        Dim colIndex As Integer

        ' The current cell is read only when rows exist; otherwise both indexes stay 0 and the
        ' restore step below is skipped.
        If Lanlafen_ci_roleBindingSource.List.Count > 0 Then
            rowindex = Lanlafen_ci_roleDataGridView.CurrentCell.RowIndex
            colIndex = Lanlafen_ci_roleDataGridView.CurrentCell.ColumnIndex
        End If


        ' If validation fails, nothing is saved and no message is shown.
        If Not Me.Validate() Then Exit Sub
        Try
            Me.Lanlafen_ci_roleDataGridView.EndEdit()
            Me.Lanlafen_ci_roleBindingSource.EndEdit()
            ' On failure the method exits before the refill, so unsaved edits remain in the
            ' dataset.
            Me.TableAdapterManager.UpdateAll(Me.CIRoleDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' Refilling rebuilds the rows and loses the grid's current cell, which is why its position
        ' was saved first.
        Me.Lanlafen_ci_roleTableAdapter.Fill(Me.CIRoleDataSet.lanlafen_ci_role)
        Me.Lanlafen_ci_roleDataGridView.Refresh()
        Application.DoEvents()

        If Lanlafen_ci_roleBindingSource.List.Count > 0 Then
            ' Clamps to the last row if the table shrank, e.g. saved row 5 with 4 rows gives row
            ' 3.
            If rowindex >= Lanlafen_ci_roleDataGridView.RowCount Then rowindex = Lanlafen_ci_roleDataGridView.RowCount - 1
            Lanlafen_ci_roleDataGridView.CurrentCell = Lanlafen_ci_roleDataGridView.Item(colIndex, rowindex)
            Lanlafen_ci_roleDataGridView.FirstDisplayedCell = Lanlafen_ci_roleDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub CIRoleSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_ci_roleTableAdapter.Fill(Me.CIRoleDataSet.lanlafen_ci_role)
        Application.DoEvents()

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub Lanlafen_ci_roleDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_ci_roleDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_ci_roleDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_ci_roleDataGridView.DataError
        ' Setting Cancel stops the grid from throwing the exception itself.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub CIRoleSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        Lanlafen_ci_roleDataGridView.Focus()
        Application.DoEvents()

        If CIRoleDataSet.lanlafen_ci_role.Rows.Count = 0 Then
            Me.Lanlafen_ci_roleBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)

        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub
End Class
