''' <summary>
''' A Windows Forms screen for editing the rows of one guarantee customer type table in a grid,
''' bound through a BindingSource to a typed DataSet that a TableAdapter fills on Load. Saving
''' commits pending grid edits, writes every change through TableAdapterManager.UpdateAll, reloads
''' the table and puts the cursor back near where it was. If the table is empty when the form is
''' shown, a blank row is started.
''' </summary>
Public Class CNGteeCustTypeSetupForm
    Private Sub Lanlafen_cn_guaranteecustomertypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_cn_guaranteecustomertypeBindingNavigatorSaveItem.Click
        Dim ci As Integer
        Dim ri As Integer

        ' The current cell's row and column are remembered so the cursor can be restored after the
        ' reload; with an empty list both stay 0.
        If Lanlafen_cn_guaranteecustomertypeBindingSource.List.Count > 0 Then
            ri = Lanlafen_cn_guaranteecustomertypeDataGridView.CurrentCell.RowIndex
            ci = Lanlafen_cn_guaranteecustomertypeDataGridView.CurrentCell.ColumnIndex
        End If

        ' If validation of the focused control fails, the save is abandoned before the database is
        ' touched.
        If Not Me.Validate() Then Exit Sub
        Try
            ' Ending edits on both the grid and the binding source pushes uncommitted cell values
            ' into the DataSet, so UpdateAll sees them.
            Me.Lanlafen_cn_guaranteecustomertypeDataGridView.EndEdit()
            Me.Lanlafen_cn_guaranteecustomertypeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CNGuaranteeCustTypeDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' The reload is skipped on failure, so the unsaved edits stay visible for correction.
            Exit Sub
        End Try

        Lanlafen_cn_guaranteecustomertypeTableAdapter.Fill(Me.CNGuaranteeCustTypeDataSet.lanlafen_cn_guaranteecustomertype)
        Lanlafen_cn_guaranteecustomertypeDataGridView.Refresh()

        Application.DoEvents()

        If Lanlafen_cn_guaranteecustomertypeBindingSource.List.Count > 0 Then
            ' The reload may leave fewer rows, so the saved row is clamped: row 5 with only 4 rows
            ' becomes row 3.
            If ri >= Me.Lanlafen_cn_guaranteecustomertypeDataGridView.RowCount Then ri = Me.Lanlafen_cn_guaranteecustomertypeDataGridView.RowCount - 1
            Me.Lanlafen_cn_guaranteecustomertypeDataGridView.CurrentCell = Lanlafen_cn_guaranteecustomertypeDataGridView(ci, ri)
            Me.Lanlafen_cn_guaranteecustomertypeDataGridView.FirstDisplayedCell = Me.Lanlafen_cn_guaranteecustomertypeDataGridView.CurrentCell
        End If

        MsgBox("Records saved successfully!", vbInformation)
    End Sub


    Private Sub CNGteeCustTypeSetupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_cn_guaranteecustomertypeTableAdapter.Fill(Me.CNGuaranteeCustTypeDataSet.lanlafen_cn_guaranteecustomertype)

        Application.DoEvents()

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub Lanlafen_cn_guaranteecustomertypeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_cn_guaranteecustomertypeDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_cn_guaranteecustomertypeDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_cn_guaranteecustomertypeDataGridView.DataError
        ' Cancelling the error and showing its message replaces the grid's own error handling.
        e.Cancel = True
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub CNGteeCustTypeSetupForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Lanlafen_cn_guaranteecustomertypeDataGridView.Focus()

        Application.DoEvents()

        ' An empty table gets a new row so the user can type at once; the add-new handler called
        ' next has no body.
        If CNGuaranteeCustTypeDataSet.lanlafen_cn_guaranteecustomertype.Rows.Count = 0 Then
            Me.Lanlafen_cn_guaranteecustomertypeBindingSource.AddNew()
            BindingNavigatorAddNewItem_Click(sender, e)
        End If
    End Sub
End Class
