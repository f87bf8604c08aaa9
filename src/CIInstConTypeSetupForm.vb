''' <summary>
''' Edits the installment contract type table through a data grid bound to a dataset. Loading fills
''' the table from the database, and showing the form focuses the grid and adds a blank row when the
''' table is empty. Saving validates, commits pending edits, writes every change through the table
''' adapter manager, then refills the table and puts the cursor back near the cell the user had
''' selected.
''' </summary>
Public Class CIInstConTypeSetupForm

    Private Sub Lanlafen_ci_installmentcontracttypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_ci_installmentcontracttypeBindingNavigatorSaveItem.Click

        Dim i As Integer
        Dim j As Integer
        ' Remember the current cell's row and column only when there are rows; otherwise both stay
        ' 0.
        If Lanlafen_ci_installmentcontracttypeBindingSource.List.Count > 0 Then
            j = Lanlafen_ci_installmentcontracttypeDataGridView.CurrentCell.RowIndex
            i = Lanlafen_ci_installmentcontracttypeDataGridView.CurrentCell.ColumnIndex
        End If
        ' If validation of the focused control fails, nothing is committed or saved.
        If Not Me.Validate() Then Exit Sub
        Try
            Me.Lanlafen_ci_installmentcontracttypeDataGridView.EndEdit()
            Me.Lanlafen_ci_installmentcontracttypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CIInstConTypeDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Leaving here skips the refill, so the user's unsaved edits stay in the grid to be
            ' corrected.
            Exit Sub
        End Try
        ' Reloading from the database can leave fewer rows than before the save.
        Me.Lanlafen_ci_installmentcontracttypeTableAdapter.Fill(Me.CIInstConTypeDataSet.lanlafen_ci_installmentcontracttype)
        Me.Lanlafen_ci_installmentcontracttypeDataGridView.Refresh()
        Application.DoEvents()
        If Lanlafen_ci_installmentcontracttypeBindingSource.List.Count > 0 Then
            ' Clamp the remembered row to the last one, e.g. row 7 with 5 rows left becomes row 4.
            j = Math.Min(j, Lanlafen_ci_installmentcontracttypeDataGridView.RowCount - 1)
            Lanlafen_ci_installmentcontracttypeDataGridView.CurrentCell = Lanlafen_ci_installmentcontracttypeDataGridView.Item(i, j)
            Lanlafen_ci_installmentcontracttypeDataGridView.FirstDisplayedCell = Lanlafen_ci_installmentcontracttypeDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub CIInstConTypeSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_ci_installmentcontracttypeTableAdapter.Fill(Me.CIInstConTypeDataSet.lanlafen_ci_installmentcontracttype)
        Application.DoEvents()

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Close()

    End Sub

    Private Sub CIInstConTypeSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Lanlafen_ci_installmentcontracttypeDataGridView.Focus()
        Application.DoEvents()
        If CIInstConTypeDataSet.lanlafen_ci_installmentcontracttype.Rows.Count = 0 Then
            ' An empty table gets a blank row straight away so the user can start typing.
            Me.Lanlafen_ci_installmentcontracttypeBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If


    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Lanlafen_ci_installmentcontracttypeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_ci_installmentcontracttypeDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_ci_installmentcontracttypeDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_ci_installmentcontracttypeDataGridView.DataError
        ' Cancelling stops the grid's default error dialog, and the exception message is shown in
        ' a message box instead.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub


End Class
