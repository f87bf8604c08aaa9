''' <summary>
''' Edits the lanlafen_bd_legalform table in a grid bound through a binding source to
''' BDLegalFormDataSet. Load fills the dataset, and Shown adds a blank row when the table is empty.
''' Save commits pending edits, writes all changes with the TableAdapterManager, then refills and
''' puts the cursor back where it was.
''' </summary>
Public Class BDLegalSetupForm
    'Save the records
    Private Sub Lanlafen_bd_legalformBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Lanlafen_bd_legalformBindingNavigatorSaveItem.Click
        'To save records via DB
        Dim col As Integer
        Dim row As Integer
        'Get the current cell coordinates
        If Lanlafen_bd_legalformBindingSource.List.Count > 0 Then
            ' Capture the position before saving because the refill below reloads the grid; on an
            ' empty list row and col stay 0.
            row = Lanlafen_bd_legalformDataGridView.CurrentCell.RowIndex
            col = Lanlafen_bd_legalformDataGridView.CurrentCell.ColumnIndex
        End If
        ' If validation of the focused control fails, nothing is saved.
        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid's edit is ended before the binding source's, so a half-typed cell reaches
            ' the data row that UpdateAll writes.
            Me.Lanlafen_bd_legalformDataGridView.EndEdit()
            Me.Lanlafen_bd_legalformBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BDLegalFormDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' On failure the dataset keeps its unsaved changes and no refill happens.
            Exit Sub
        End Try
        ' Refill so the grid shows what the database now holds.
        Me.Lanlafen_bd_legalformTableAdapter.Fill(Me.BDLegalFormDataSet.lanlafen_bd_legalform)
        Lanlafen_bd_legalformDataGridView.Refresh()
        Application.DoEvents()
        'Reset the currentcell position to her earlier coordinates
        'so that it doesn't jump down to first row
        If Lanlafen_bd_legalformBindingSource.List.Count > 0 Then
            ' Clamp if the refill returned fewer rows, e.g. row 5 with 4 rows becomes row 3.
            If row >= Lanlafen_bd_legalformDataGridView.RowCount Then row = Lanlafen_bd_legalformDataGridView.RowCount - 1
            Lanlafen_bd_legalformDataGridView.CurrentCell = Lanlafen_bd_legalformDataGridView.Item(col, row)
            Lanlafen_bd_legalformDataGridView.FirstDisplayedCell = Lanlafen_bd_legalformDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub BDLegalSetupForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        'To set data for the form
        Me.Lanlafen_bd_legalformTableAdapter.Fill(Me.BDLegalFormDataSet.lanlafen_bd_legalform)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(sender As Object, e As EventArgs) Handles CloseToolStripButton.Click
        'to close the form
        Me.Close()
    End Sub

    Private Sub BDLegalSetupForm_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Lanlafen_bd_legalformDataGridView.Focus()
        Application.DoEvents()
        If BDLegalFormDataSet.lanlafen_bd_legalform.Rows.Count = 0 Then
            ' Give an empty table a blank row to type into.
            Me.Lanlafen_bd_legalformBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Lanlafen_bd_legalformDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Lanlafen_bd_legalformDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_bd_legalformDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Lanlafen_bd_legalformDataGridView.DataError
        ' Cancel the commit of the bad value and show its message instead.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub
End Class
