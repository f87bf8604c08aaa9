''' <summary>
''' Edits the lanlafen_ne_subjectinfotype table in a data grid bound through a binding source to
''' NESubInfoTypeDataSet. Load fills the table, and Shown focuses the grid and starts a new row when
''' the table is empty. The save button commits pending edits, writes all changes with
''' TableAdapterManager.UpdateAll, reloads the table and restores the previous cell position. Grid
''' data errors are cancelled and reported in a message box.
''' </summary>
Public Class NESubInfoTypeSetupForm

    Private Sub Lanlafen_ne_subjectinfotypeBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles Lanlafen_ne_subjectinfotypeBindingNavigatorSaveItem.Click
        Dim col As Integer
        Dim row As Integer

        ' With an empty list CurrentCell may be Nothing, so row and col stay 0.
        If Me.Lanlafen_ne_subjectinfotypeBindingSource.List.Count > 0 Then
            row = Me.Lanlafen_ne_subjectinfotypeDataGridView.CurrentCell.RowIndex
            col = Me.Lanlafen_ne_subjectinfotypeDataGridView.CurrentCell.ColumnIndex
        End If

        ' Validate returns False when the control losing focus fails validation, and nothing is
        ' saved.
        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid's EndEdit pushes the cell value into the binding source, then the binding
            ' source's EndEdit commits it to the DataRow, so UpdateAll sees it.
            Me.Lanlafen_ne_subjectinfotypeDataGridView.EndEdit()
            Me.Lanlafen_ne_subjectinfotypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.NESubInfoTypeDataSet)
        Catch ex As Exception
            ' The table is not reloaded on failure, so unsaved edits stay in the grid.
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' Fill rebinds the grid and moves the current cell, which is why the position was saved
        ' first.
        Me.Lanlafen_ne_subjectinfotypeTableAdapter.Fill(Me.NESubInfoTypeDataSet.lanlafen_ne_subjectinfotype)
        Me.Lanlafen_ne_subjectinfotypeDataGridView.Refresh()
        System.Windows.Forms.Application.DoEvents()
        If Me.Lanlafen_ne_subjectinfotypeBindingSource.List.Count > 0 Then
            ' Falls back to the last row when the reloaded list is shorter than the saved index.
            If row >= Me.Lanlafen_ne_subjectinfotypeDataGridView.RowCount Then
                ' For example, a saved row of 7 with 5 reloaded rows becomes row 4.
                row = Me.Lanlafen_ne_subjectinfotypeDataGridView.RowCount - 1
            End If
            Me.Lanlafen_ne_subjectinfotypeDataGridView.CurrentCell = Me.Lanlafen_ne_subjectinfotypeDataGridView(col, row)
            ' Scrolls so the restored cell is the first one shown.
            Me.Lanlafen_ne_subjectinfotypeDataGridView.FirstDisplayedCell = Me.Lanlafen_ne_subjectinfotypeDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub NESubInfoTypeSetupForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_ne_subjectinfotypeTableAdapter.Fill(Me.NESubInfoTypeDataSet.lanlafen_ne_subjectinfotype)
        System.Windows.Forms.Application.DoEvents()

    End Sub

    Private Sub CloseToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub NESubInfoTypeSetupForm_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        Me.Lanlafen_ne_subjectinfotypeDataGridView.Focus()
        System.Windows.Forms.Application.DoEvents()

        ' Adds a blank row so an empty table opens ready for the first record.
        If Me.NESubInfoTypeDataSet.lanlafen_ne_subjectinfotype.Rows.Count = 0 Then
            Me.Lanlafen_ne_subjectinfotypeBindingSource.AddNew()
            Call Me.BindingNavigatorAddNewItem_Click(sender, e)
        End If

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click


    End Sub

    Private Sub Lanlafen_ne_subjectinfotypeDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_ne_subjectinfotypeDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_ne_subjectinfotypeDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_ne_subjectinfotypeDataGridView.DataError
        ' Setting Cancel keeps the bad value out of the row.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub
End Class
