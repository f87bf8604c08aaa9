''' <summary>
''' A setup form that loads transaction-type rows into an editable grid and saves them back through
''' the table adapter manager. After a save, it reloads the table and puts the cursor back on the
''' cell it was on. When the form opens with no rows, it starts a new blank row.
''' </summary>
Public Class CITransTypeSetupForm

    Private Sub Lanlafen_ci_transactiontypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_ci_transactiontypeBindingNavigatorSaveItem.Click
        Dim colIndex, rowIndex As Integer
        ' Record the cursor position before saving, because the reload below rebinds the grid and
        ' resets the current cell.
        If Lanlafen_ci_transactiontypeBindingSource.List.Count > 0 Then
            rowIndex = Lanlafen_ci_transactiontypeDataGridView.CurrentCell.RowIndex
            colIndex = Lanlafen_ci_transactiontypeDataGridView.CurrentCell.ColumnIndex
        End If
        ' Validate commits the value in the focused control, and a failed validation stops the
        ' save.
        If Not Me.Validate() Then Exit Sub
        Try
            Me.Lanlafen_ci_transactiontypeDataGridView.EndEdit()
            Me.Lanlafen_ci_transactiontypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CITransTypeDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        Me.Lanlafen_ci_transactiontypeTableAdapter.Fill(Me.CITransTypeDataSet.lanlafen_ci_transactiontype)
        Lanlafen_ci_transactiontypeDataGridView.Refresh()
        Application.DoEvents()
        If Lanlafen_ci_transactiontypeBindingSource.List.Count > 0 Then
            ' Clamp to the last row if the reload returned fewer rows. For example, a saved row
            ' index of 4 with 3 rows after the reload becomes 2.
            If rowIndex >= Lanlafen_ci_transactiontypeDataGridView.RowCount Then rowIndex = Lanlafen_ci_transactiontypeDataGridView.RowCount - 1
            Lanlafen_ci_transactiontypeDataGridView.CurrentCell = Lanlafen_ci_transactiontypeDataGridView(colIndex, rowIndex)
            Lanlafen_ci_transactiontypeDataGridView.FirstDisplayedCell = Lanlafen_ci_transactiontypeDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub CITransTypeSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_ci_transactiontypeTableAdapter.Fill(Me.CITransTypeDataSet.lanlafen_ci_transactiontype)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Close()
    End Sub

    Private Sub CITransTypeSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Lanlafen_ci_transactiontypeDataGridView.Focus()
        Application.DoEvents()
        If Me.CITransTypeDataSet.lanlafen_ci_transactiontype.Rows.Count = 0 Then
            ' With an empty table, a blank row is started so the user can type right away.
            Me.Lanlafen_ci_transactiontypeBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub
End Class
