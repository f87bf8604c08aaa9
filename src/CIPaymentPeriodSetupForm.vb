''' <summary>
''' Lets the user view and edit the payment periodicity table in a grid that is bound through a
''' binding source to a typed dataset. On load the table adapter fills the table, and when the form
''' is shown the grid gets focus and a blank row is started if nothing was loaded. Saving commits
''' pending edits, writes all changes through the table adapter manager, refills from the database
''' and restores the grid position. Grid data errors are reported in a message box.
''' </summary>
Public Class CIPaymentPeriodSetupForm

    Private Sub Lanlafen_ci_paymentperiodicityBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_ci_paymentperiodicityBindingNavigatorSaveItem.Click

        Dim _intCurrentcol As Integer
        Dim _intCurrentrow As Integer


        ' The current cell is read only when the list has rows, so with an empty list both saved
        ' indices stay 0.
        If Me.Lanlafen_ci_paymentperiodicityBindingSource.List.Count > 0 Then

            _intCurrentrow = Me.Lanlafen_ci_paymentperiodicityDataGridView.CurrentCell.RowIndex
            _intCurrentcol = Me.Lanlafen_ci_paymentperiodicityDataGridView.CurrentCell.ColumnIndex

        End If


        If Not Me.Validate() Then Exit Sub
        Try
            Me.Lanlafen_ci_paymentperiodicityDataGridView.EndEdit()
            Me.Lanlafen_ci_paymentperiodicityBindingSource.EndEdit()
            ' If any step throws, the method leaves here, and the dataset keeps its unsaved
            ' changes without being refilled.
            Me.TableAdapterManager.UpdateAll(CIPaymentPeriodDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        ' Refilling rebuilds the grid rows, which is why the cell position was saved beforehand.
        Me.Lanlafen_ci_paymentperiodicityTableAdapter.Fill(Me.CIPaymentPeriodDataSet.lanlafen_ci_paymentperiodicity)

        Me.Lanlafen_ci_paymentperiodicityDataGridView.Refresh()
        Application.DoEvents()


        If Me.Lanlafen_ci_paymentperiodicityBindingSource.List.Count > 0 Then

            ' This clamps to the last row when the refill has fewer rows: a saved row 5 with 4
            ' rows left becomes row 3.
            If _intCurrentrow >= Me.Lanlafen_ci_paymentperiodicityDataGridView.RowCount Then _intCurrentrow = Me.Lanlafen_ci_paymentperiodicityDataGridView.RowCount - 1
            Me.Lanlafen_ci_paymentperiodicityDataGridView.CurrentCell = Me.Lanlafen_ci_paymentperiodicityDataGridView(_intCurrentcol, _intCurrentrow)
            Me.Lanlafen_ci_paymentperiodicityDataGridView.FirstDisplayedCell = Me.Lanlafen_ci_paymentperiodicityDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub CIPaymentPeriodSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_ci_paymentperiodicityTableAdapter.Fill(Me.CIPaymentPeriodDataSet.lanlafen_ci_paymentperiodicity)
        Application.DoEvents()

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click

        Me.Close()

    End Sub

    Private Sub CIPaymentPeriodSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        Me.Lanlafen_ci_paymentperiodicityDataGridView.Focus()
        Application.DoEvents()

        If Me.CIPaymentPeriodDataSet.lanlafen_ci_paymentperiodicity.Rows.Count = 0 Then

            ' With no rows loaded, a blank row is added so the first record can be typed at once.
            Me.Lanlafen_ci_paymentperiodicityBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)

        End If

    End Sub

    Private Sub Lanlafen_ci_paymentperiodicityDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_ci_paymentperiodicityDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_ci_paymentperiodicityDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_ci_paymentperiodicityDataGridView.DataError
        ' The exception text is shown to the user in place of the grid's default error handling.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub
End Class
