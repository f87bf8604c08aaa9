''' <summary>
''' Edits the contract status table in a data grid that is bound through a binding source to a typed
''' dataset. Load fills the table from its table adapter. Shown focuses the grid and adds a blank
''' row when the table is empty. Save commits pending edits, writes every change through the table
''' adapter manager, reloads the table and puts the cursor back near where it was. Grid data errors
''' are cancelled and shown in a message box.
''' </summary>
Public Class CCServiceConStatusSetupForm

    Private Sub Lanlafen_cc_svc_contractstatusBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_cc_svc_contractstatusBindingNavigatorSaveItem.Click
        ' The current cell is stored here because the reload after saving moves the cursor. When
        ' the list has no rows, both values stay 0.
        Dim curr_col As Integer
        Dim curr_row As Integer
        If (Lanlafen_cc_svc_contractstatusBindingSource.List.Count > 0) Then

            curr_row = Lanlafen_cc_svc_contractstatusDataGridView.CurrentCell.RowIndex
            curr_col = Lanlafen_cc_svc_contractstatusDataGridView.CurrentCell.ColumnIndex
        End If

        ' If validation of the focused control fails, nothing is committed or saved.
        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid edit is ended before the binding source edit, so the value still being
            ' typed reaches the dataset row before UpdateAll reads it.
            Me.Lanlafen_cc_svc_contractstatusDataGridView.EndEdit()
            Me.Lanlafen_cc_svc_contractstatusBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CCServicesConStatusDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Leaving before the reload keeps the unsaved edits in the grid so they can be
            ' corrected.
            Exit Sub
        End Try
        Me.Lanlafen_cc_svc_contractstatusTableAdapter.Fill(Me.CCServicesConStatusDataSet.lanlafen_cc_svc_contractstatus)
        Me.Lanlafen_cc_svc_contractstatusDataGridView.Refresh()
        Application.DoEvents()
        If (Lanlafen_cc_svc_contractstatusBindingSource.List.Count > 0) Then
            ' The saved row index is clamped after the reload. For example, row 7 with 5 grid rows
            ' becomes row 4. The column index is not clamped.
            If curr_row >= Me.Lanlafen_cc_svc_contractstatusDataGridView.RowCount Then curr_row = Me.Lanlafen_cc_svc_contractstatusDataGridView.RowCount - 1
            Me.Lanlafen_cc_svc_contractstatusDataGridView.CurrentCell = Me.Lanlafen_cc_svc_contractstatusDataGridView(curr_col, curr_row)
            Me.Lanlafen_cc_svc_contractstatusDataGridView.FirstDisplayedCell = Me.Lanlafen_cc_svc_contractstatusDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub CCServiceConStatusSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_cc_svc_contractstatusTableAdapter.Fill(Me.CCServicesConStatusDataSet.lanlafen_cc_svc_contractstatus)
        Application.DoEvents()
    End Sub

    Private Sub Lanlafen_cc_svc_contractstatusDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_cc_svc_contractstatusDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_cc_svc_contractstatusDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_cc_svc_contractstatusDataGridView.DataError
        ' Cancelling keeps the invalid value from being committed, and its exception message is
        ' shown instead.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub CCServiceConStatusSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Lanlafen_cc_svc_contractstatusDataGridView.Focus()
        Application.DoEvents()
        If (Me.CCServicesConStatusDataSet.lanlafen_cc_svc_contractstatus.Rows.Count = 0) Then
            ' A blank row is added to an empty table so the user can start typing straight away.
            Me.Lanlafen_cc_svc_contractstatusBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub
End Class
