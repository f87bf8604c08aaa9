''' <summary>
''' Lets a user edit the lanlafen_id_currency table in a grid and save it to the database. Load
''' fills the dataset, and Shown starts a blank row when the table is empty. Save commits pending
''' edits and sends them through TableAdapterManager.UpdateAll, then reloads the table and restores
''' the cell that was selected. Grid data errors are cancelled and shown as a message box.
''' </summary>
Public Class CurrencySetupForm
    Private Sub Lanlafen_id_currencyBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_currencyBindingNavigatorSaveItem.Click
        Dim ci As Integer, ri As Integer
        If Lanlafen_id_currencyBindingSource.List.Count > 0 Then 'make sure that our DataGridView is not empty
            ' The row and column are recorded before saving because the reload below replaces the
            ' rows and resets the selection; with an empty list both stay 0.
            ri = Lanlafen_id_currencyDataGridView.CurrentCell.RowIndex
            ci = Lanlafen_id_currencyDataGridView.CurrentCell.ColumnIndex
        End If
        ' If any control fails validation, the save stops here without a message.
        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid's edit must be ended before the binding source's, so a half-typed cell
            ' reaches the DataTable before UpdateAll runs.
            Me.Lanlafen_id_currencyDataGridView.EndEdit()
            Me.Lanlafen_id_currencyBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CurrencyDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Leaving here skips the reload, so the unsaved edits stay in the grid.
            Exit Sub
        End Try
        Me.Lanlafen_id_currencyTableAdapter.Fill(Me.CurrencyDataSet.lanlafen_id_currency)
        Lanlafen_id_currencyDataGridView.Refresh()
        Application.DoEvents()
        If Lanlafen_id_currencyBindingSource.List.Count > 0 Then 'make sure that our DataGridView is not empty
            ' Deleted rows can shorten the grid; for example, with ri 5 and 5 rows left, ri
            ' becomes 4.
            If ri >= Lanlafen_id_currencyDataGridView.RowCount Then ri = Lanlafen_id_currencyDataGridView.RowCount - 1
            Lanlafen_id_currencyDataGridView.CurrentCell = Lanlafen_id_currencyDataGridView.Item(ci, ri)
            Lanlafen_id_currencyDataGridView.FirstDisplayedCell = Lanlafen_id_currencyDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub CurrencySetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_id_currencyTableAdapter.Fill(Me.CurrencyDataSet.lanlafen_id_currency)
        Application.DoEvents()
    End Sub

    Private Sub Lanlafen_id_currencyBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_currencyBindingNavigator.RefreshItems

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Lanlafen_id_currencyDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_id_currencyDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_id_currencyDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_currencyDataGridView.DataError
        ' Cancelling suppresses the grid's default error dialog; only the exception message is
        ' shown.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub CurrencySetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Lanlafen_id_currencyDataGridView.Focus()
        Application.DoEvents()
        If Me.CurrencyDataSet.lanlafen_id_currency.Rows.Count = 0 Then
            Me.Lanlafen_id_currencyBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub
End Class
