''' <summary>
''' Edits the event status table in a grid bound through a binding source to a typed dataset filled
''' by a table adapter. Load fills the table. Shown focuses the grid and adds a blank row when the
''' table is empty. Save validates, commits pending edits, writes all changes through the table
''' adapter manager, refills the table from the database and restores the grid position. Grid data
''' errors are cancelled and shown in a message box.
''' </summary>
Public Class NEEventStatusSetupForm

    Private Sub Lanlafen_ne_eventstatusBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_ne_eventstatusBindingNavigatorSaveItem.Click
        Dim colIdx As Integer
        Dim rwIdx As Integer
        ' The current cell is captured before saving because the refill reloads the rows; with an
        ' empty list both indexes stay 0.
        If Lanlafen_ne_eventstatusBindingSource.List.Count > 0 Then
            rwIdx = Lanlafen_ne_eventstatusDataGridView.CurrentCell.RowIndex
            colIdx = Lanlafen_ne_eventstatusDataGridView.CurrentCell.ColumnIndex
        End If
        ' Validate returns False when a control fails validation, and then nothing is saved.
        If Not Me.Validate() Then Exit Sub
        Try
            ' Ending the edit on the grid and then on the binding source pushes the pending cell
            ' value into the row, so UpdateAll sees it.
            Me.Lanlafen_ne_eventstatusDataGridView.EndEdit()
            Me.Lanlafen_ne_eventstatusBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.NEEventStatusDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' On failure the refill is skipped, so the unsaved edits stay in the dataset.
            Exit Sub
        End Try
        Me.Lanlafen_ne_eventstatusTableAdapter.Fill(Me.NEEventStatusDataSet.lanlafen_ne_eventstatus)
        Lanlafen_ne_eventstatusDataGridView.Refresh()
        Application.DoEvents()
        If Lanlafen_ne_eventstatusBindingSource.List.Count > 0 Then
            ' Clamps the row to the refilled grid: a saved row index of 4 with 3 rows becomes 2.
            If rwIdx >= Lanlafen_ne_eventstatusDataGridView.RowCount Then rwIdx = Lanlafen_ne_eventstatusDataGridView.RowCount - 1
            Lanlafen_ne_eventstatusDataGridView.CurrentCell = Lanlafen_ne_eventstatusDataGridView(colIdx, rwIdx)
            Lanlafen_ne_eventstatusDataGridView.FirstDisplayedCell = Lanlafen_ne_eventstatusDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", vbInformation)
    End Sub

    Private Sub NEEventStatusSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_ne_eventstatusTableAdapter.Fill(Me.NEEventStatusDataSet.lanlafen_ne_eventstatus)
        Application.DoEvents()
    End Sub

    Private Sub Lanlafen_ne_eventstatusDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_ne_eventstatusDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_ne_eventstatusDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_ne_eventstatusDataGridView.DataError
        ' Cancelling keeps the grid from throwing the exception.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub NEEventStatusSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Lanlafen_ne_eventstatusDataGridView.Focus()
        Application.DoEvents()
        ' Only an empty table gets a starter row.
        If NEEventStatusDataSet.lanlafen_ne_eventstatus.Rows.Count = 0 Then
            Me.Lanlafen_ne_eventstatusBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub
End Class
