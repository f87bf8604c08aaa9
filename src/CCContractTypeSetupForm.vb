''' <summary>
''' Edits the lanlafen_cc_contracttype table in a grid. Loading fills the dataset through the table
''' adapter, and the grid edits rows through the binding source. Saving commits pending edits,
''' writes every change through the table adapter manager, refills from the database, and restores
''' the grid's current cell. A blank row is started when the table is empty on display, and grid
''' data errors are reported in a message box.
''' </summary>
Public Class CCContractTypeSetupForm

    Private Sub Lanlafen_cc_contracttypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_cc_contracttypeBindingNavigatorSaveItem.Click
        Dim iRow As Integer
        Dim iCol As Integer

        ' The position is captured before the refill because Fill rebuilds the rows. With an empty
        ' list, iRow and iCol stay 0.
        If (Me.Lanlafen_cc_contracttypeBindingSource.List.Count > 0) Then
            ' Save the row/column indexes of the current cell 
            iRow = Lanlafen_cc_contracttypeDataGridView.CurrentCell.RowIndex
            iCol = Lanlafen_cc_contracttypeDataGridView.CurrentCell.ColumnIndex
        End If

        ' If validation fails, nothing is saved and no message is shown.
        If Not Me.Validate() Then Exit Sub
        Try
            ' Ending the grid edit and then the binding-source edit pushes an in-progress cell
            ' value into its row, so UpdateAll sees it.
            Me.Lanlafen_cc_contracttypeDataGridView.EndEdit()
            Me.Lanlafen_cc_contracttypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CCContractTypeDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Exiting before the refill keeps the unsaved edits in the dataset so they can be
            ' corrected.
            Exit Sub
        End Try
        Me.Lanlafen_cc_contracttypeTableAdapter.Fill(Me.CCContractTypeDataSet.lanlafen_cc_contracttype)
        Me.Lanlafen_cc_contracttypeDataGridView.Refresh()
        Application.DoEvents()
        If (Me.Lanlafen_cc_contracttypeBindingSource.List.Count > 0) Then
            ' Set the current cell to the original row/column indexes 
            If iRow >= Me.Lanlafen_cc_contracttypeDataGridView.RowCount Then iRow = Me.Lanlafen_cc_contracttypeDataGridView.RowCount - 1
            Me.Lanlafen_cc_contracttypeDataGridView.CurrentCell = Me.Lanlafen_cc_contracttypeDataGridView(iCol, iRow)
            ' The following line of code will set the first displayed cell 
            ' as the current cell. This isn't mandatory.
            Me.Lanlafen_cc_contracttypeDataGridView.FirstDisplayedCell = Me.Lanlafen_cc_contracttypeDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub CCContractTypeSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_cc_contracttypeTableAdapter.Fill(Me.CCContractTypeDataSet.lanlafen_cc_contracttype)
        Application.DoEvents()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub CCContractTypeSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Lanlafen_cc_contracttypeDataGridView.Focus()
        Application.DoEvents()
        ' With an empty table, the user is given a blank row to type into.
        If (Me.CCContractTypeDataSet.lanlafen_cc_contracttype.Rows.Count = 0) Then
            Me.Lanlafen_cc_contracttypeBindingSource.AddNew()
            Me.BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub Lanlafen_cc_contracttypeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_cc_contracttypeDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_cc_contracttypeDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_cc_contracttypeDataGridView.DataError
        ' Cancelling stops the bad value from being committed, and its exception message is shown
        ' instead.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub
End Class
