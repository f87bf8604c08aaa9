''' <summary>
''' A Windows Forms editor for a table of payment-method rows. The table is loaded into a typed
''' dataset through a table adapter and shown in a grid through a binding source. Load fills the
''' table, and Shown adds a blank row when the table is empty. Save commits pending edits, writes
''' every change through the table adapter manager, then refills the table and puts the cursor back
''' near the cell it was on.
''' </summary>
Public Class CIPaymentMethodSetupForm

    Private Sub Lanlafen_ci_paymentmethodBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lanlafen_ci_paymentmethodBindingNavigatorSaveItem.Click
        ' Both indexes are read only when the list has rows; otherwise they stay 0 and are not
        ' used after the refill.
        Dim iColIndex, iRowIndex As Integer
        If Me.Lanlafen_ci_paymentmethodBindingSource.List.Count > 0 Then
            iRowIndex = Me.Lanlafen_ci_paymentmethodDataGridView.CurrentCell.RowIndex
            iColIndex = Me.Lanlafen_ci_paymentmethodDataGridView.CurrentCell.ColumnIndex
        End If
        If Not Me.Validate() Then Exit Sub
        Try
            ' Ending the grid edit and then the binding source edit pushes a half-typed cell value
            ' into the dataset row, so UpdateAll sees it.
            Me.Lanlafen_ci_paymentmethodDataGridView.EndEdit()
            Me.Lanlafen_ci_paymentmethodBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CIPaymentMethodDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Leaving before the refill keeps the unsaved edits visible in the grid.
            Exit Sub
        End Try
        ' Refilling reloads the rows from the database and resets the grid's current cell, which
        ' is why the saved position is restored below.
        Me.Lanlafen_ci_paymentmethodTableAdapter.Fill(Me.CIPaymentMethodDataSet.lanlafen_ci_paymentmethod)
        Me.Lanlafen_ci_paymentmethodDataGridView.Refresh()
        Application.DoEvents()
        If Me.Lanlafen_ci_paymentmethodBindingSource.List.Count > 0 Then
            ' If the row count shrank, the old row is clamped to the last row. For example, an old
            ' row 5 with RowCount 3 becomes row 2.
            If iRowIndex >= Me.Lanlafen_ci_paymentmethodDataGridView.RowCount Then iRowIndex = Me.Lanlafen_ci_paymentmethodDataGridView.RowCount - 1
            Me.Lanlafen_ci_paymentmethodDataGridView.CurrentCell = Me.Lanlafen_ci_paymentmethodDataGridView.Item(iColIndex, iRowIndex)
            Me.Lanlafen_ci_paymentmethodDataGridView.FirstDisplayedCell = Me.Lanlafen_ci_paymentmethodDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub CIPaymentMethodSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_ci_paymentmethodTableAdapter.Fill(Me.CIPaymentMethodDataSet.lanlafen_ci_paymentmethod)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub CIPaymentMethodSetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Lanlafen_ci_paymentmethodDataGridView.Focus()
        Application.DoEvents()
        If Me.CIPaymentMethodDataSet.lanlafen_ci_paymentmethod.Rows.Count = 0 Then
            ' An empty table gets a new blank row, so the user can start typing at once.
            Me.Lanlafen_ci_paymentmethodBindingSource.AddNew()
            Me.BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Lanlafen_ci_paymentmethodDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_ci_paymentmethodDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_ci_paymentmethodDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_ci_paymentmethodDataGridView.DataError
        ' Handling this event replaces the grid's default error dialog with the exception's own
        ' message.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

End Class
