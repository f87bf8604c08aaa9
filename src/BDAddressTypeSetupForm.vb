''' <summary>
''' A setup form for address types that loads the table into a grid through a binding source and
''' table adapter when the form loads. Saving commits pending grid edits and writes every change
''' through the table adapter manager. It then refills the table and restores the previously
''' selected cell. When the form is shown over an empty table, a blank row is started for entry.
''' </summary>
Public Class BDAddressTypeSetupForm

    Private Sub Lanlafen_bd_addresstypeBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Lanlafen_bd_addresstypeBindingNavigatorSaveItem.Click
        Dim Idx As Integer
        Dim Col As Integer

        ' The cell position is captured before the save because the refill rebinds the grid. It is
        ' read only when rows exist.
        If Lanlafen_bd_addresstypeBindingSource.List.Count > 0 Then
            Idx = Lanlafen_bd_addresstypeDataGridView.CurrentCell.RowIndex
            Col = Lanlafen_bd_addresstypeDataGridView.CurrentCell.ColumnIndex
        End If

        ' If validation fails, the save stops and pending edits stay in the grid.
        If Not Me.Validate() Then Exit Sub
        Try
            ' Both the grid and the binding source must commit their current edit before
            ' UpdateAll, or the row being edited is not written.
            Me.Lanlafen_bd_addresstypeDataGridView.EndEdit()
            Me.Lanlafen_bd_addresstypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.BDAddressTypeDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' The refill reloads rows as stored, including values the database assigned.
        Me.Lanlafen_bd_addresstypeTableAdapter.Fill(Me.BDAddressTypeDataSet.lanlafen_bd_addresstype)
        Lanlafen_bd_addresstypeDataGridView.Refresh()
        Application.DoEvents()

        If Lanlafen_bd_addresstypeBindingSource.List.Count > 0 Then
            ' The saved row index is clamped to the reloaded rows. For example, index 5 with 4
            ' rows becomes 3.
            If Idx >= Lanlafen_bd_addresstypeDataGridView.RowCount Then Idx = Lanlafen_bd_addresstypeDataGridView.RowCount - 1
            Lanlafen_bd_addresstypeDataGridView.CurrentCell = Lanlafen_bd_addresstypeDataGridView(Col, Idx)
            Lanlafen_bd_addresstypeDataGridView.FirstDisplayedCell = Lanlafen_bd_addresstypeDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", vbInformation)
    End Sub

    Private Sub BDAddressTypeSetupForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Lanlafen_bd_addresstypeTableAdapter.Fill(Me.BDAddressTypeDataSet.lanlafen_bd_addresstype)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(sender As Object, e As EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub Lanlafen_bd_addresstypeDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Lanlafen_bd_addresstypeDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_bd_addresstypeDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Lanlafen_bd_addresstypeDataGridView.DataError
        ' Cancelling suppresses the grid's default data error dialog, and the exception's message
        ' is shown instead.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub BDAddressTypeSetupForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Lanlafen_bd_addresstypeDataGridView.Focus()
        Application.DoEvents()
        ' An empty table gets a new row so the user can type at once.
        If Me.BDAddressTypeDataSet.lanlafen_bd_addresstype.Rows.Count = 0 Then
            Me.Lanlafen_bd_addresstypeBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

End Class
