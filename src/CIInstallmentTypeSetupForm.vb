''' <summary>
''' A Windows form for editing installment-type records in a grid bound through a BindingSource to a
''' typed DataSet table. Load fills the table through its table adapter. Save commits pending edits,
''' writes every change through the TableAdapterManager, refills the table and restores the grid
''' position. Shown adds a blank row when the table is empty.
''' </summary>
Public Class CIInstallmentTypeSetupForm


    Private Sub Lanlafen_ci_installmenttypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_ci_installmenttypeBindingNavigatorSaveItem.Click

        Dim rowIndex As Integer
        Dim columnIndex As Integer

        ' The cell position is read before the refill replaces the rows, and only when the list
        ' has rows.
        If Lanlafen_ci_installmenttypeBindingSource.List.Count > 0 Then
            rowIndex = Lanlafen_ci_installmenttypeDataGridView.CurrentCell.RowIndex
            columnIndex = Lanlafen_ci_installmenttypeDataGridView.CurrentCell.ColumnIndex
        End If

        ' If any control's validation fails, nothing is saved.
        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid's edit is ended before the binding source's, so a half-typed cell value
            ' reaches the DataSet before UpdateAll.
            Me.Lanlafen_ci_installmenttypeDataGridView.EndEdit()
            Me.Lanlafen_ci_installmenttypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CIInstallmentTypeDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' On failure the table is not refilled, so the unsaved edits stay in the grid.
            Exit Sub
        End Try
        Me.Lanlafen_ci_installmenttypeTableAdapter.Fill(Me.CIInstallmentTypeDataSet.lanlafen_ci_installmenttype)
        Me.Lanlafen_ci_installmenttypeDataGridView.Refresh()
        Application.DoEvents()


        'Restore the cursor to last record
        If Lanlafen_ci_installmenttypeBindingSource.List.Count > 0 Then
            ' The old row may no longer exist after the refill: row 7 with 5 rows left becomes row
            ' 4.
            rowIndex = Math.Min(rowIndex, Lanlafen_ci_installmenttypeBindingSource.List.Count - 1)
            Lanlafen_ci_installmenttypeDataGridView.CurrentCell = Lanlafen_ci_installmenttypeDataGridView.Item(columnIndex, rowIndex)
            Lanlafen_ci_installmenttypeDataGridView.FirstDisplayedCell = Lanlafen_ci_installmenttypeDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub CIInstallmentTypeSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_ci_installmenttypeTableAdapter.Fill(Me.CIInstallmentTypeDataSet.lanlafen_ci_installmenttype)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub CIInstallmentTypeSetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Lanlafen_ci_installmenttypeDataGridView.Focus()
        Application.DoEvents()
        ' An empty table gets a new row so the user can start typing at once.
        If Me.CIInstallmentTypeDataSet.lanlafen_ci_installmenttype.Rows.Count = 0 Then
            Me.Lanlafen_ci_installmenttypeBindingSource.AddNew()
            Me.BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

End Class
