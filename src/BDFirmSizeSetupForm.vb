''' <summary>
''' Edits one database table in a grid. The table is filled when the form loads. The navigator's
''' save button writes changes through the table adapter manager, then refills the table and puts
''' the user back on the same cell. When the form is shown with an empty table, a blank row is added
''' so there is a cell to type into. Grid data errors are cancelled and reported in a message box.
''' </summary>
Public Class BDFirmSizeSetupForm

    Private Sub Lanlafen_bd_firmsizeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_bd_firmsizeBindingNavigatorSaveItem.Click
        ' The cell position is taken before saving because the refill rebuilds the rows and would
        ' lose it. With an empty list, both values stay 0.
        Dim rowIndex, columnIndex As Integer

        If Lanlafen_bd_firmsizeBindingSource.List.Count > 0 Then
            rowIndex = Lanlafen_bd_firmsizeDataGridView.CurrentCell.RowIndex
            columnIndex = Lanlafen_bd_firmsizeDataGridView.CurrentCell.ColumnIndex
        End If

        ' A control whose validation rejects its value stops the save here, before anything is
        ' written.
        If Not Me.Validate() Then Exit Sub
        Try
            Me.Lanlafen_bd_firmsizeDataGridView.EndEdit()
            Me.Lanlafen_bd_firmsizeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BDFirmSizeDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Returning before the refill leaves the unsaved edits in the dataset, so the user can
            ' correct them and save again.
            Exit Sub
        End Try
        Me.Lanlafen_bd_firmsizeTableAdapter.Fill(Me.BDFirmSizeDataSet.lanlafen_bd_firmsize)
        Me.Lanlafen_bd_firmsizeDataGridView.Refresh()
        Application.DoEvents()

        If Lanlafen_bd_firmsizeBindingSource.List.Count > 0 Then
            ' Rows may be gone after the refill; for example, row 5 with only 4 rows left is
            ' clamped to row 3.
            If rowIndex >= Lanlafen_bd_firmsizeDataGridView.RowCount Then rowIndex = Lanlafen_bd_firmsizeDataGridView.RowCount - 1
            Lanlafen_bd_firmsizeDataGridView.CurrentCell = Lanlafen_bd_firmsizeDataGridView.Item(columnIndex, rowIndex)
            Lanlafen_bd_firmsizeDataGridView.FirstDisplayedCell = Lanlafen_bd_firmsizeDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub BDFirmSizeSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_bd_firmsizeTableAdapter.Fill(Me.BDFirmSizeDataSet.lanlafen_bd_firmsize)
        Application.DoEvents()
    End Sub

    Private Sub Lanlafen_bd_firmsizeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_bd_firmsizeDataGridView.CellContentClick

    End Sub


    Private Sub Lanlafen_bd_firmsizeDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_bd_firmsizeDataGridView.DataError
        ' Cancelling stops the grid from taking the bad value, and the message tells the user why.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub BDFirmSizeSetupForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Lanlafen_bd_firmsizeDataGridView.Focus()
        Application.DoEvents()
        If Me.BDFirmSizeDataSet.lanlafen_bd_firmsize.Rows.Count = 0 Then
            ' A blank row gives the empty grid a cell to edit.
            Me.Lanlafen_bd_firmsizeBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

End Class
