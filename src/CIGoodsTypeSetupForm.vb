''' <summary>
''' Windows Forms editor for the lanlafen_ci_goodtype table. On load, the table adapter fills the
''' typed dataset, and the binding source carries its rows to the grid. Saving commits pending
''' edits, writes all changes through the TableAdapterManager, then refills the table and restores
''' the cursor near its previous cell. If the table is empty when the form is shown, a blank row is
''' added so entry can start at once.
''' </summary>
Public Class CIGoodsTypeSetupForm

    Private Sub Lanlafen_ci_goodtypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_ci_goodtypeBindingNavigatorSaveItem.Click
        Dim CurrentColumn As Integer
        Dim CurrentRow As Integer

        ' The cursor position is captured before saving because the later Fill rebinds the rows;
        ' an empty list has no current cell to read.
        If Lanlafen_ci_goodtypeBindingSource.List.Count > 0 Then
            CurrentRow = Lanlafen_ci_goodtypeDataGridView.CurrentCell.RowIndex
            CurrentColumn = Lanlafen_ci_goodtypeDataGridView.CurrentCell.ColumnIndex
        End If

        If Not Me.Validate() Then Exit Sub
        Try
            ' Both EndEdit calls push the value still being typed into the dataset; without them
            ' UpdateAll would miss that edit.
            Me.Lanlafen_ci_goodtypeDataGridView.EndEdit()
            Me.Lanlafen_ci_goodtypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CIGoodsTypeDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Leaving here skips the refill, so the unsaved edits stay in the grid for correction.
            Exit Sub
        End Try

        Me.Lanlafen_ci_goodtypeTableAdapter.Fill(Me.CIGoodsTypeDataSet.lanlafen_ci_goodtype)
        Me.Lanlafen_ci_goodtypeDataGridView.Refresh()
        Application.DoEvents()
        If Lanlafen_ci_goodtypeBindingSource.List.Count > 0 Then
            ' The refill may return fewer rows, so the row is clamped; a cursor on row 5 with four
            ' rows left moves to row 3.
            If CurrentRow >= Lanlafen_ci_goodtypeDataGridView.RowCount Then CurrentRow = Lanlafen_ci_goodtypeDataGridView.RowCount - 1
            Lanlafen_ci_goodtypeDataGridView.CurrentCell = Lanlafen_ci_goodtypeDataGridView.Item(CurrentColumn, CurrentRow)
            Lanlafen_ci_goodtypeDataGridView.FirstDisplayedCell = Lanlafen_ci_goodtypeDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub CIGoodsTypeSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_ci_goodtypeTableAdapter.Fill(Me.CIGoodsTypeDataSet.lanlafen_ci_goodtype)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub


    Private Sub CIGoodsTypeSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Lanlafen_ci_goodtypeDataGridView.Focus()
        Application.DoEvents()
        If Me.CIGoodsTypeDataSet.lanlafen_ci_goodtype.Rows.Count = 0 Then
            Me.Lanlafen_ci_goodtypeBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Lanlafen_ci_goodtypeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_ci_goodtypeDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_ci_goodtypeDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_ci_goodtypeDataGridView.DataError
        ' Cancelling keeps the invalid value from being committed, and the message replaces the
        ' grid's default error dialog.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub
End Class
