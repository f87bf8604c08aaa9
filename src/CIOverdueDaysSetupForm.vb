''' <summary>
''' A Windows Forms editor for the lanlafen_ci_overduedays table. Load fills the dataset through the
''' table adapter, and Shown adds a blank row when the table comes back empty. Save commits grid
''' edits with TableAdapterManager.UpdateAll, refills from the database and puts the grid back near
''' the cell the user was on. Grid data errors are cancelled and shown as a message box.
''' </summary>
Public Class CIOverdueDaysSetupForm

    Private Sub Lanlafen_ci_overduedaysBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_ci_overduedaysBindingNavigatorSaveItem.Click
        ' Both stay 0 when the list is empty. They remember the current cell so it can be restored
        ' after the refill below.
        Dim row, col As Integer
        If Me.Lanlafen_ci_overduedaysBindingSource.List.Count > 0 Then
            row = Me.Lanlafen_ci_overduedaysDataGridView.CurrentCell.RowIndex
            col = Me.Lanlafen_ci_overduedaysDataGridView.CurrentCell.ColumnIndex
        End If

        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid EndEdit and then the BindingSource EndEdit push a cell still being edited
            ' into its data row; without them UpdateAll would miss the last typed value.
            Me.Lanlafen_ci_overduedaysDataGridView.EndEdit()
            Me.Lanlafen_ci_overduedaysBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CIOverdueDaysDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' On failure the unsaved changes stay in the dataset and no refill happens.
            Exit Sub
        End Try
        ' Refilling replaces the bound rows and loses the grid's position, hence the saved row and
        ' col.
        Me.Lanlafen_ci_overduedaysTableAdapter.Fill(Me.CIOverdueDaysDataSet.lanlafen_ci_overduedays)
        Me.Lanlafen_ci_overduedaysDataGridView.Refresh()
        Application.DoEvents()

        If Me.Lanlafen_ci_overduedaysBindingSource.List.Count > 0 Then
            ' Clamps to the last row, e.g. saved row 5 with only 4 rows now gives row 3.
            If row >= Me.Lanlafen_ci_overduedaysDataGridView.RowCount Then row = Me.Lanlafen_ci_overduedaysDataGridView.RowCount - 1
            Me.Lanlafen_ci_overduedaysDataGridView.CurrentCell = Me.Lanlafen_ci_overduedaysDataGridView(col, row)
            Me.Lanlafen_ci_overduedaysDataGridView.FirstDisplayedCell = Me.Lanlafen_ci_overduedaysDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub


    Private Sub CIOverdueDaysSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_ci_overduedaysTableAdapter.Fill(Me.CIOverdueDaysDataSet.lanlafen_ci_overduedays)
        Application.DoEvents()

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub CIOverdueDaysSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Lanlafen_ci_overduedaysDataGridView.Focus()
        Application.DoEvents()
        If Me.CIOverdueDaysDataSet.lanlafen_ci_overduedays.Rows.Count = 0 Then
            ' Gives the user a blank row to type into; the handler called next has an empty body.
            Me.Lanlafen_ci_overduedaysBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Lanlafen_ci_overduedaysDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_ci_overduedaysDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_ci_overduedaysDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_ci_overduedaysDataGridView.DataError
        ' Setting Cancel stops the grid's default error handling; only the message box is shown.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub
End Class
