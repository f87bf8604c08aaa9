''' <summary>
''' Lets the user edit one table of ID card types in a grid that is bound through a binding source
''' to a typed dataset. Load fills the table, and Shown focuses the grid and starts a blank row when
''' the table is empty. Saving commits pending grid edits, sends all changes through the table
''' adapter manager, then reloads the table and returns the cursor near where it was. Grid data
''' errors are shown as messages instead of being left to the grid.
''' </summary>
Public Class IDCardTypeSetupForm
    Private Sub Lanlafen_id_idtypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_id_idtypeBindingNavigatorSaveItem.Click
        ' The current cell is remembered before saving because the reload below rebuilds the rows
        ' and would lose the user's place; with an empty list both stay 0.
        Dim irow, icol As Integer
        If Lanlafen_id_idtypeBindingSource.List.Count > 0 Then
            irow = Lanlafen_id_idtypeDataGridView.CurrentCell.RowIndex
            icol = Lanlafen_id_idtypeDataGridView.CurrentCell.ColumnIndex
        End If
        If Not Me.Validate() Then Exit Sub
        Try
            Me.Lanlafen_id_idtypeDataGridView.EndEdit()
            Me.Lanlafen_id_idtypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.IDCardTypeDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' Refilling replaces the table with what the database now holds, so the grid shows the
        ' stored values.
        Me.Lanlafen_id_idtypeTableAdapter.Fill(Me.IDCardTypeDataSet.lanlafen_id_idtype)
        Me.Lanlafen_id_idtypeDataGridView.Refresh()
        Application.DoEvents()
        If Lanlafen_id_idtypeBindingSource.List.Count > 0 Then
            ' If rows disappeared, the index is clamped to the last row; for example, irow 5 with
            ' 4 rows becomes 3.
            If irow >= Lanlafen_id_idtypeDataGridView.RowCount Then irow = Lanlafen_id_idtypeDataGridView.RowCount - 1
            Lanlafen_id_idtypeDataGridView.CurrentCell = Lanlafen_id_idtypeDataGridView(icol, irow)
            Lanlafen_id_idtypeDataGridView.FirstDisplayedCell = Lanlafen_id_idtypeDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub IDCardTypeSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_id_idtypeTableAdapter.Fill(Me.IDCardTypeDataSet.lanlafen_id_idtype)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Lanlafen_id_idtypeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_id_idtypeDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_id_idtypeDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_id_idtypeDataGridView.DataError
        ' The error is reported in a message box, and the grid is told to cancel the failed
        ' operation.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub IDCardTypeSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Lanlafen_id_idtypeDataGridView.Focus()
        Application.DoEvents()
        ' When there are no stored types on first show, a blank row is added so the user can type
        ' straight away.
        If Me.IDCardTypeDataSet.lanlafen_id_idtype.Rows.Count = 0 Then
            Me.Lanlafen_id_idtypeBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub
End Class
