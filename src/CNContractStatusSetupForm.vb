''' <summary>
''' A form for editing contract-status rows in a grid, which a binding source ties to a typed
''' dataset table that the table adapter fills on load. Saving commits any pending edits, writes
''' every change through the table adapter manager, reloads the table and then puts the grid back on
''' the cell the user had selected. When the form is shown with an empty table, it adds a blank row
''' so entry can start at once.
''' </summary>
Public Class CNContractStatusSetupForm

    Private Sub Lanlafen_cn_contractstatusBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_cn_contractstatusBindingNavigatorSaveItem.Click

        Dim colIndex As Integer
        Dim rowIndex As Integer
        ' The cursor position is saved before the refill below resets it. The check matters
        ' because CurrentCell cannot be read when there are no rows; in that case both indices
        ' stay 0.
        If Lanlafen_cn_contractstatusBindingSource.List.Count > 0 Then
            rowIndex = Lanlafen_cn_contractstatusDataGridView.CurrentCell.RowIndex
            colIndex = Lanlafen_cn_contractstatusDataGridView.CurrentCell.ColumnIndex
        End If
        ' If control validation fails, the save is abandoned before anything is written.
        If Not Me.Validate() Then Exit Sub
        Try
            ' Ending the grid edit and then the binding-source edit pushes a cell still being
            ' typed into its row; otherwise UpdateAll would not see that last change.
            Me.Lanlafen_cn_contractstatusDataGridView.EndEdit()
            Me.Lanlafen_cn_contractstatusBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CNContractStatusDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' Reloading brings in the values as the database now holds them.
        Me.Lanlafen_cn_contractstatusTableAdapter.Fill(Me.CNContractStatusDataSet.lanlafen_cn_contractstatus)

        Me.Lanlafen_cn_contractstatusDataGridView.Refresh()
        Application.DoEvents()

        If Lanlafen_cn_contractstatusBindingSource.List.Count > 0 Then
            ' The row is clamped in case the refill returned fewer rows: if rowIndex was 5 and 4
            ' rows remain, it becomes 3.
            If rowIndex >= Lanlafen_cn_contractstatusDataGridView.RowCount Then rowIndex = Lanlafen_cn_contractstatusDataGridView.RowCount - 1
            Lanlafen_cn_contractstatusDataGridView.CurrentCell = Lanlafen_cn_contractstatusDataGridView(colIndex, rowIndex)
            Lanlafen_cn_contractstatusDataGridView.FirstDisplayedCell = Lanlafen_cn_contractstatusDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub CNContractStatusSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_cn_contractstatusTableAdapter.Fill(Me.CNContractStatusDataSet.lanlafen_cn_contractstatus)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub CNContractStatusSetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Lanlafen_cn_contractstatusDataGridView.Focus()
        Application.DoEvents()
        If (Me.CNContractStatusDataSet.lanlafen_cn_contractstatus.Rows.Count = 0) Then
            Me.Lanlafen_cn_contractstatusBindingSource.AddNew()
            Me.BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub Lanlafen_cn_contractstatusDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_cn_contractstatusDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Because this event is handled, the grid's default error dialog is replaced by this message
    ''' box.
    ''' </summary>
    Private Sub Lanlafen_cn_contractstatusDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_cn_contractstatusDataGridView.DataError
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
    End Sub

End Class
