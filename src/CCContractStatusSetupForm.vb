''' <summary>
''' A grid for editing contract status rows is bound to a dataset table, which is filled from the
''' database when the form loads. Saving records the current cell, commits pending grid and binding
''' edits, and writes every change back through the table adapter manager. It then refills the table
''' and restores the cell position. When the form opens on an empty table, a blank row is added for
''' entry. Grid data errors are cancelled and shown in a message box.
''' </summary>
Public Class CCContractStatusSetupForm

    Private Sub Lanlafen_cc_contractstatusBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_cc_contractstatusBindingNavigatorSaveItem.Click
        Dim col As Integer
        Dim row As Integer
        If Lanlafen_cc_contractstatusBindingSource.List.Count > 0 Then
            ' The position is taken before saving because the refill rebuilds the rows; with an
            ' empty list, row and col stay 0.
            row = Lanlafen_cc_contractstatusDataGridView.CurrentCell.RowIndex
            col = Lanlafen_cc_contractstatusDataGridView.CurrentCell.ColumnIndex
        End If
        If Not Validate() Then Exit Sub
        Try
            ' Ending the grid edit and then the binding edit pushes a half-typed cell value into
            ' the table, so UpdateAll includes it.
            Me.Lanlafen_cc_contractstatusDataGridView.EndEdit()
            Me.Lanlafen_cc_contractstatusBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CCContractStatusDataSet)
        Catch ex As Exception
            ' Leaving here skips the refill, so the unsaved edits stay in the grid for the user to
            ' correct.
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        Me.Lanlafen_cc_contractstatusTableAdapter.Fill(Me.CCContractStatusDataSet.lanlafen_cc_contractstatus)
        Lanlafen_cc_contractstatusDataGridView.Refresh()
        Application.DoEvents()
        If Lanlafen_cc_contractstatusBindingSource.List.Count > 0 Then
            ' Rows can disappear after the refill: a saved row 5 with only 4 rows left becomes row
            ' 3.
            If row >= Lanlafen_cc_contractstatusDataGridView.RowCount Then row = Lanlafen_cc_contractstatusDataGridView.RowCount - 1
            Lanlafen_cc_contractstatusDataGridView.CurrentCell = Lanlafen_cc_contractstatusDataGridView(col, row)
            Lanlafen_cc_contractstatusDataGridView.FirstDisplayedCell = Lanlafen_cc_contractstatusDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub CCContractStatusSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_cc_contractstatusTableAdapter.Fill(Me.CCContractStatusDataSet.lanlafen_cc_contractstatus)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub CCContractStatusSetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Lanlafen_cc_contractstatusDataGridView.Focus()
        Application.DoEvents()
        If CCContractStatusDataSet.lanlafen_cc_contractstatus.Rows.Count = 0 Then
            Me.Lanlafen_cc_contractstatusBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub Lanlafen_cc_contractstatusDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_cc_contractstatusDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_cc_contractstatusDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Lanlafen_cc_contractstatusDataGridView.DataError
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub
End Class
