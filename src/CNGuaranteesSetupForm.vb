''' <summary>
''' Lets the user edit the lanlafen_cn_guarantees table in a grid that is bound through a binding
''' source to a typed dataset. The table is loaded when the form opens, and on save every pending
''' change is written back through the table adapter manager. After a save the table is reloaded and
''' the cursor is returned to the same cell, moved up to the new last row if rows were removed. When
''' the table is empty on first display, a blank row is added so typing can start at once.
''' </summary>
Public Class CNGuaranteesSetupForm

    Private Sub Lanlafen_cn_guaranteesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_cn_guaranteesBindingNavigatorSaveItem.Click
        'Save changes to database
        Dim c, r As Integer
        'Save the current cell coordinates
        If Lanlafen_cn_guaranteesBindingSource.List.Count > 0 Then
            ' The cell position is captured before the reload resets it, and only when there are
            ' rows, because an empty grid has no current cell.
            r = Lanlafen_cn_guaranteesDataGridView.CurrentCell.RowIndex
            c = Lanlafen_cn_guaranteesDataGridView.CurrentCell.ColumnIndex
        End If
        ' Validate commits the focused control's pending value, and if validation fails nothing is
        ' saved.
        If Not Me.Validate() Then Exit Sub
        Try
            ' Both EndEdit calls push the in-progress edit into the bound row so UpdateAll
            ' includes it.
            Me.Lanlafen_cn_guaranteesDataGridView.EndEdit()
            Me.Lanlafen_cn_guaranteesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CNGuaranteesDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Skipping the reload keeps the unsaved edits on screen for correction.
            Exit Sub
        End Try
        Me.Lanlafen_cn_guaranteesTableAdapter.Fill(Me.CNGuaranteesDataSet.lanlafen_cn_guarantees)
        Lanlafen_cn_guaranteesDataGridView.Refresh()
        Application.DoEvents()
        'Restore the current cell after reloading the data
        If Lanlafen_cn_guaranteesBindingSource.List.Count > 0 Then
            ' If the saved row was 5 but only 3 rows came back, the row is set to 2.
            If r >= Lanlafen_cn_guaranteesDataGridView.RowCount Then r = Lanlafen_cn_guaranteesDataGridView.RowCount - 1
            Lanlafen_cn_guaranteesDataGridView.CurrentCell = Lanlafen_cn_guaranteesDataGridView(c, r)
            ' Scrolls the grid so the restored cell is the first one displayed.
            Lanlafen_cn_guaranteesDataGridView.FirstDisplayedCell = Lanlafen_cn_guaranteesDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub CNGuaranteesSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_cn_guaranteesTableAdapter.Fill(Me.CNGuaranteesDataSet.lanlafen_cn_guarantees)
        Application.DoEvents()
    End Sub


    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
    End Sub

    Private Sub Lanlafen_cn_guaranteesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_cn_guaranteesDataGridView.CellContentClick
    End Sub

    Private Sub Lanlafen_cn_guaranteesDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_cn_guaranteesDataGridView.DataError
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
        ' Cancelling the error keeps the bad value from being committed and stops the grid raising
        ' it further.
        e.Cancel = True
    End Sub

    Private Sub CNGuaranteesSetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Lanlafen_cn_guaranteesDataGridView.Focus()
        Application.DoEvents()
        ' A blank row is added only when the table loaded with no rows.
        If CNGuaranteesDataSet.lanlafen_cn_guarantees.Rows.Count = 0 Then
            Me.Lanlafen_cn_guaranteesBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub
End Class
