''' <summary>
''' Edits the rows of lanlafen_id_holtype in the bound grid. The navigator adds, deletes and moves
''' rows, and Save writes them back through the TableAdapterManager.
''' </summary>
Public Class HOLTypeSetupForm
    ''' <summary>
    ''' Commits pending grid edits, writes all changes to the database, then reloads the table and
    ''' puts the cursor back on the cell it was on before the save.
    ''' </summary>
    Private Sub Lanlafen_id_holtypeBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Lanlafen_id_holtypeBindingNavigatorSaveItem.Click
        Dim RowInd As Integer
        Dim ColInd As Integer
        ' With no rows there is no current cell to read, so RowInd and ColInd stay 0.
        If Lanlafen_id_holtypeBindingSource.List.Count > 0 Then
            RowInd = Lanlafen_id_holtypeDataGridView.CurrentCell.RowIndex
            ColInd = Lanlafen_id_holtypeDataGridView.CurrentCell.ColumnIndex
        End If
        ' If validation of the focused control fails, the save stops without a message.
        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid must end its edit first so the cell value reaches the binding source, whose
            ' EndEdit then commits the row to the DataTable that UpdateAll reads.
            Me.Lanlafen_id_holtypeDataGridView.EndEdit()
            Me.Lanlafen_id_holtypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.HOLTypeDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Leaving before the refill keeps the unsaved edits visible in the grid.
            Exit Sub
        End Try
        ' Reloading from the database can change how many rows there are.
        Me.Lanlafen_id_holtypeTableAdapter.Fill(Me.HOLTypeDataSet.lanlafen_id_holtype)
        Me.Lanlafen_id_holtypeDataGridView.Refresh()
        Application.DoEvents()
        If Lanlafen_id_holtypeBindingSource.List.Count > 0 Then
            ' Clamps the remembered row to the last row, e.g. RowInd 5 with 4 rows becomes 3.
            If RowInd >= Me.Lanlafen_id_holtypeDataGridView.RowCount Then RowInd = Me.Lanlafen_id_holtypeDataGridView.RowCount - 1
            Me.Lanlafen_id_holtypeDataGridView.CurrentCell = Lanlafen_id_holtypeDataGridView(ColInd, RowInd)
            Me.Lanlafen_id_holtypeDataGridView.FirstDisplayedCell = Lanlafen_id_holtypeDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub HOLTypeSetupForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shown relies on this fill to decide whether the table is empty.
        Me.Lanlafen_id_holtypeTableAdapter.Fill(Me.HOLTypeDataSet.lanlafen_id_holtype)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(sender As Object, e As EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub Lanlafen_id_holtypeDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Lanlafen_id_holtypeDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_id_holtypeDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Lanlafen_id_holtypeDataGridView.DataError
        ' Cancel keeps the grid from raising the exception; the message shows its cause instead.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub


    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub HOLTypeSetupForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.Lanlafen_id_holtypeDataGridView.Focus()
        Application.DoEvents()
        ' An empty table gets a new blank row so typing can start at once.
        If HOLTypeDataSet.lanlafen_id_holtype.Rows.Count = 0 Then
            Me.Lanlafen_id_holtypeBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub
End Class
