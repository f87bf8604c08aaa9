''' <summary>
''' Edits one database table in a grid bound through a binding source to a typed dataset. Load fills
''' the table, and Shown focuses the grid and adds a blank row if the table is empty. Save commits
''' pending edits, writes every change back through the table adapter manager, refills the table and
''' puts the cursor back near the cell it was on. Grid data errors are shown in a message box
''' instead of the default dialog.
''' </summary>
Public Class IDYesNoSetupForm

    Private Sub Lanlafen_id_yesnoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_yesnoBindingNavigatorSaveItem.Click
        ' Both stay 0 when the list is empty, and the check below skips restoring the position in
        ' that case.
        Dim r, c As Integer  ' used to remember datagrid position b4 re-filling. 
        If Lanlafen_id_yesnoBindingSource.List.Count > 0 Then
            r = Lanlafen_id_yesnoDataGridView.CurrentCell.RowIndex
            c = Lanlafen_id_yesnoDataGridView.CurrentCell.ColumnIndex
        End If
        'commit to database
        If Not Me.Validate() Then Exit Sub
        Try
            ' Ending the edit on the grid and then on the binding source pushes a half-typed cell
            ' into its DataRow, so UpdateAll sees that change too.
            Me.Lanlafen_id_yesnoDataGridView.EndEdit()
            Me.Lanlafen_id_yesnoBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.IDYesNoDataSet)
        Catch ex As Exception
            ' Leaving before the refill keeps the unsaved edits in the grid so the user can
            ' correct them and save again.
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        'Refill datagridview
        Me.Lanlafen_id_yesnoTableAdapter.Fill(Me.IDYesNoDataSet.lanlafen_id_yesno)
        Me.Lanlafen_id_yesnoDataGridView.Refresh()
        Application.DoEvents()
        'Give datagrid focus and goto last update row
        If Lanlafen_id_yesnoBindingSource.List.Count > 0 Then
            ' The refill can leave fewer rows. For example, a saved r of 5 with 4 rows becomes 3,
            ' the last row.
            If r >= Me.Lanlafen_id_yesnoDataGridView.RowCount Then r = Me.Lanlafen_id_yesnoDataGridView.RowCount - 1
            Me.Lanlafen_id_yesnoDataGridView.CurrentCell = Lanlafen_id_yesnoDataGridView(c, r)
            ' Scrolls the grid so the restored cell is visible at the top.
            Me.Lanlafen_id_yesnoDataGridView.FirstDisplayedCell = Lanlafen_id_yesnoDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", vbInformation)
    End Sub

    Private Sub IDYesNoSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Fill the id_yesno table adapter
        Me.Lanlafen_id_yesnoTableAdapter.Fill(Me.IDYesNoDataSet.lanlafen_id_yesno)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
    End Sub

    Private Sub Lanlafen_id_yesnoDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_id_yesnoDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_id_yesnoDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_yesnoDataGridView.DataError
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
        ' Cancel keeps the invalid value from being committed to the row and stops the grid's own
        ' error dialog.
        e.Cancel = True
    End Sub

    Private Sub IDYesNoSetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Lanlafen_id_yesnoDataGridView.Focus()
        Application.DoEvents()
        ' With no rows, a new blank row is added so the user can start typing at once in the
        ' focused grid.
        If Me.IDYesNoDataSet.lanlafen_id_yesno.Rows.Count = 0 Then
            Me.Lanlafen_id_yesnoBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub
End Class
