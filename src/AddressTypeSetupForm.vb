''' <summary>
''' Edits the address-type table in a grid bound through a binding source to a typed dataset, which
''' a table adapter fills on load. When the form is shown, the grid gets focus and a blank row is
''' added if the table is empty. Saving validates, commits pending edits, writes every change
''' through the table adapter manager, then refills the table and restores the earlier cell
''' position. Grid data errors are reported in a message box.
''' </summary>
Public Class AddressTypeSetupForm

    Private Sub Lanlafen_id_addresstypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_addresstypeBindingNavigatorSaveItem.Click
        Dim Row, Column As Integer
        ' The cell position is read before saving because the refill below rebinds the rows. With
        ' an empty list, Row and Column stay 0.
        If Lanlafen_id_addresstypeBindingSource.List.Count > 0 Then
            Row = Lanlafen_id_addresstypeDataGridView.CurrentCell.RowIndex
            Column = Lanlafen_id_addresstypeDataGridView.CurrentCell.ColumnIndex
        End If
        ' Validate returns False when a control fails validation, and then nothing is saved.
        If Not Me.Validate() Then Exit Sub
        Try
            ' Both EndEdit calls push the value still being edited into the dataset row, so
            ' UpdateAll also writes the last typed value.
            Me.Lanlafen_id_addresstypeDataGridView.EndEdit()
            Lanlafen_id_addresstypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.IDAddressTypeDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Leaving here skips the refill, so the dataset keeps its unsaved changes.
            Exit Sub
        End Try
        Me.Lanlafen_id_addresstypeTableAdapter.Fill(Me.IDAddressTypeDataSet.lanlafen_id_addresstype)
        Lanlafen_id_addresstypeDataGridView.Refresh()
        Application.DoEvents()
        If Lanlafen_id_addresstypeBindingSource.List.Count > 0 Then
            ' If the list shrank, the row is clamped to the last row: with Row 5 and 4 rows, Row
            ' becomes 3.
            If Row >= Lanlafen_id_addresstypeDataGridView.RowCount Then Row = Lanlafen_id_addresstypeDataGridView.RowCount - 1
            Lanlafen_id_addresstypeDataGridView.CurrentCell = Lanlafen_id_addresstypeDataGridView(Column, Row)
            Lanlafen_id_addresstypeDataGridView.FirstDisplayedCell = Lanlafen_id_addresstypeDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub AddressTypeSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_id_addresstypeTableAdapter.Fill(Me.IDAddressTypeDataSet.lanlafen_id_addresstype)
        Application.DoEvents()

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Close()
    End Sub

    Private Sub Lanlafen_id_addresstypeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_id_addresstypeDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Handling this event replaces the grid's default error dialog with a plain message box.
    ''' </summary>
    Private Sub Lanlafen_id_addresstypeDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_addresstypeDataGridView.DataError
            e.Cancel = True
            MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub AddressTypeSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Lanlafen_id_addresstypeDataGridView.Focus()
        Application.DoEvents()
        If Me.IDAddressTypeDataSet.lanlafen_id_addresstype.Rows.Count = 0 Then
            ' AddNew appends a blank row so that an empty table opens ready for a first entry.
            Me.Lanlafen_id_addresstypeBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub
End Class
