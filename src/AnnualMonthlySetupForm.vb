''' <summary>
''' Form for viewing and editing the lanlafen_id_annualmonthly table in a bound grid. The load
''' handler fills the table, and when the form is first shown an empty table gets a new row started
''' so the user can type one in. Saving commits pending edits, writes every change through the
''' TableAdapterManager, refills the table from the database and then returns the cursor to the cell
''' used before.
''' </summary>
Public Class AnnualMonthlySetupForm

    Private Sub Lanlafen_id_annualmonthlyBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles Lanlafen_id_annualmonthlyBindingNavigatorSaveItem.Click
        'Keep last viewed row and column after saving
        Dim iRow, iCol As Integer

        ' The current cell is read only when the list has rows, because an empty grid has no
        ' current cell to read.
        If Lanlafen_id_annualmonthlyBindingSource.List.Count > 0 Then
            iRow = Lanlafen_id_annualmonthlyDataGridView.CurrentCell.RowIndex
            iCol = Lanlafen_id_annualmonthlyDataGridView.CurrentCell.ColumnIndex
        End If


        ' If validation fails, the save stops before any edit is committed.
        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid edit and then the binding source edit are ended so that the value still
            ' being typed reaches the data row before UpdateAll writes it.
            Me.Lanlafen_id_annualmonthlyDataGridView.EndEdit()
            Me.Lanlafen_id_annualmonthlyBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.IDAnnualMonthlyDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' No refill happens on failure, so the unsaved changes stay in the dataset and the
            ' user can correct them and retry.
            Exit Sub
        End Try

        'Refresh the DataGridView
        Me.Lanlafen_id_annualmonthlyTableAdapter.Fill(Me.IDAnnualMonthlyDataSet.lanlafen_id_annualmonthly)
        Lanlafen_id_annualmonthlyDataGridView.Refresh()
        Application.DoEvents()

        If Lanlafen_id_annualmonthlyBindingSource.List.Count > 0 Then
            ' The refill can leave fewer rows. For example, a saved iRow of 4 with a RowCount of 3
            ' becomes 2.
            If iRow >= Lanlafen_id_annualmonthlyDataGridView.RowCount Then iRow = Lanlafen_id_annualmonthlyDataGridView.RowCount - 1
            Lanlafen_id_annualmonthlyDataGridView.CurrentCell = Lanlafen_id_annualmonthlyDataGridView(iCol, iRow)
            Lanlafen_id_annualmonthlyDataGridView.FirstDisplayedCell = Lanlafen_id_annualmonthlyDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub AnnualMonthlySetupForm_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Me.Lanlafen_id_annualmonthlyTableAdapter.Fill(Me.IDAnnualMonthlyDataSet.lanlafen_id_annualmonthly)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
    End Sub

    Private Sub AnnualMonthlySetupForm_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Lanlafen_id_annualmonthlyDataGridView.Focus()
        Application.DoEvents()
        If IDAnnualMonthlyDataSet.lanlafen_id_annualmonthly.Rows.Count = 0 Then
            ' Starts a blank row when the table is empty, so the grid opens ready for entry.
            Me.Lanlafen_id_annualmonthlyBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub Lanlafen_id_annualmonthlyDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_id_annualmonthlyDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_id_annualmonthlyDataGridView_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_annualmonthlyDataGridView.DataError
        ' Cancels the operation that caused the error and shows the error text in its own message
        ' box.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub
End Class
