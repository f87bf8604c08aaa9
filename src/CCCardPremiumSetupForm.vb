''' <summary>
''' Lets the user view and edit the lanlafen_cc_cardpremium table in a grid bound through a binding
''' source to a typed dataset. Load fills the table, and Shown adds a blank row when the table is
''' empty. Save commits pending edits, writes every change through the table adapter manager,
''' refills the table and puts the grid's cursor back near where it was. Grid data errors are
''' cancelled and reported in a message box.
''' </summary>
Public Class CCCardPremiumSetupForm

    ''' <summary>
    ''' Saves the current cell before saving, because the refill replaces the rows and would
    ''' otherwise lose the user's position.
    ''' </summary>
    Private Sub Lanlafen_cc_cardpremiumBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles Lanlafen_cc_cardpremiumBindingNavigatorSaveItem.Click
        Dim intRIdx As Integer
        Dim intCIdx As Integer
        If (Lanlafen_cc_cardpremiumBindingSource.List.Count > 0) Then
            intRIdx = Me.Lanlafen_cc_cardpremiumDataGridView.CurrentCell.RowIndex
            intCIdx = Me.Lanlafen_cc_cardpremiumDataGridView.CurrentCell.ColumnIndex
        End If
        ' Validate returns False when a control fails validation, and then nothing is saved.
        If Not Me.Validate() Then Exit Sub
        Try
            ' The grid edit and the binding source edit are both ended so that the in-progress row
            ' reaches the dataset before UpdateAll sends it.
            Me.Lanlafen_cc_cardpremiumDataGridView.EndEdit()
            Me.Lanlafen_cc_cardpremiumBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CCCardPremiumDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' On failure the unsaved changes stay in the dataset and the grid is not refilled.
            Exit Sub
        End Try
        Me.Lanlafen_cc_cardpremiumTableAdapter.Fill(Me.CCCardPremiumDataSet.lanlafen_cc_cardpremium)
        Me.Lanlafen_cc_cardpremiumDataGridView.Refresh()
        Application.DoEvents()
        If (Lanlafen_cc_cardpremiumBindingSource.List.Count > 0) Then
            ' Clamps the row when the refill returns fewer rows. For example, a saved row 5 with 4
            ' rows now becomes row 3.
            If (intRIdx >= Me.Lanlafen_cc_cardpremiumDataGridView.RowCount) Then intRIdx = Me.Lanlafen_cc_cardpremiumDataGridView.RowCount - 1
            Me.Lanlafen_cc_cardpremiumDataGridView.CurrentCell = Me.Lanlafen_cc_cardpremiumDataGridView(intCIdx, intRIdx)
            Me.Lanlafen_cc_cardpremiumDataGridView.FirstDisplayedCell = Me.Lanlafen_cc_cardpremiumDataGridView.CurrentCell
        End If
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub CCCardPremiumSetupForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_cc_cardpremiumTableAdapter.Fill(Me.CCCardPremiumDataSet.lanlafen_cc_cardpremium)
        Application.DoEvents()
    End Sub

    Private Sub CloseToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub CCCardPremiumSetupForm_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        Me.Lanlafen_cc_cardpremiumDataGridView.Focus()
        Application.DoEvents()
        ' An empty table gets a new blank row so the user can start typing at once.
        If (Me.CCCardPremiumDataSet.lanlafen_cc_cardpremium.Rows.Count = 0) Then
            Me.Lanlafen_cc_cardpremiumBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub Lanlafen_cc_cardpremiumDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_cc_cardpremiumDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_cc_cardpremiumDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_cc_cardpremiumDataGridView.DataError
        ' Cancels the failing operation and shows the exception's message.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub
End Class
