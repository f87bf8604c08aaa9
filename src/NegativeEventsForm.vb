''' <summary>
''' Form for editing negative event records in a grid and saving them back through the table adapter
''' manager. On load it fills the lookup tables, the settings table and the event rows, then reads a
''' provider code from the current settings row. The branch code starts empty and is changed only
''' through a selection dialog. Both codes are kept in the two fields, shown in labels, and written
''' into the grid's current row by the toolbar buttons.
''' </summary>
Public Class NegativeEventsForm

    ''' <summary>
    ''' Read from the settings row on load; stays empty if reading the value throws.
    ''' </summary>
    Private msSetProviderCode As String
    ''' <summary>
    ''' Reset to empty on every load and replaced only when the branch dialog returns OK.
    ''' </summary>
    Private msSetBranchCode As String

    Private Sub Lanlafen_negaeventsBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles Lanlafen_negaeventsBindingNavigatorSaveItem.Click
        ' Validate and the two EndEdit calls push the cell being edited into the bound table
        ' first, so UpdateAll also sends that row.
        Me.Validate()
        Try
            Me.Lanlafen_negaeventsDataGridView.EndEdit()
            Me.Lanlafen_negaeventsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.NegativeEventsDataSet)
        Catch ex As Exception
            ' Exit Sub stops here so the success message appears only when UpdateAll did not
            ' throw.
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub NegativeEventsForm_Activated(sender As System.Object, e As System.EventArgs) Handles MyBase.Activated
        Me.Lanlafen_negaeventsDataGridView.Focus()
        Application.DoEvents()
    End Sub

    Private Sub NegativeEventsForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ShowLookupDescriptions(Me.Lanlafen_negaeventsDataGridView)

        ' LANLAFEN Event Status Lookups
        Me.Lanlafen_ne_eventstatusTableAdapter.Fill(Me.NEEventStatusLookupDataSet.lanlafen_ne_eventstatus)

        ' LANLAFEN Negative Event Subject Info Type lookups
        Me.Lanlafen_ne_subjectinfotypeTableAdapter.Fill(Me.NESubjInfoTypeLookupDataSet.lanlafen_ne_subjectinfotype)

        ' Branch CODE lookups
        Me.Lanlafen_branch_codesTableAdapter.Fill(Me.BranchCodeLookupDataSet.lanlafen_branch_codes)

        ' Settings (provider code)
        Me.Lanlafen_settingsTableAdapter.Fill(Me.Lanlafen_settings_pcDataSet.lanlafen_settings)

        ' LANLAFEN Negative Events
        Me.Lanlafen_negaeventsTableAdapter.Fill(Me.NegativeEventsDataSet.lanlafen_negaevents)

        Dim drv As System.Data.DataRowView
        Dim dr As lanlafen_settings_pcDataSet.lanlafen_settingsRow

        ' Get Set Provider Code from settings
        drv = CType(Me.SelProviderCodeBindingSource.Current, System.Data.DataRowView)
        ' The settings row is whichever row the binding source is positioned on after the fills
        ' above.
        dr = CType(drv.Row, lanlafen_settings_pcDataSet.lanlafen_settingsRow)

        msSetProviderCode = ""

        ' The Try lets a value that cannot be read fall back to an empty provider code instead of
        ' stopping the load.
        Try
            msSetProviderCode = dr.lanlafen_set_value
        Catch ex As Exception
            msSetProviderCode = ""
        End Try

        ProviderCodeLabel.Text = "Provider Code:  " & msSetProviderCode

        msSetBranchCode = ""
        BranchCodeLabel.Text = "Branch Code:  " & msSetBranchCode

        Application.DoEvents()

    End Sub


    Private Sub CloseToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub Lanlafen_negaeventsDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_negaeventsDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_negaeventsDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_negaeventsDataGridView.DataError
        ' Handling the event stops the grid from showing its own error dialog for values it cannot
        ' convert or commit.
        e.Cancel = True
    End Sub

    Private Sub NegativeEventsForm_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        Me.Lanlafen_negaeventsDataGridView.Focus()
        Application.DoEvents()
    End Sub

    Private Sub SelBranchToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles SelBranchToolStripButton.Click
        Dim dlg As SelBranchCodeDialog
        Dim result As DialogResult

        dlg = New SelBranchCodeDialog
        ' The dialog is given the current code, and a cancelled dialog leaves the old code in
        ' place.
        dlg.CurrentBranchCode = msSetBranchCode

        result = dlg.ShowDialog(Me)

        If result = Windows.Forms.DialogResult.OK Then
            msSetBranchCode = dlg.CurrentBranchCode
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        dlg.Dispose()

        BranchCodeLabel.Text = "Branch Code:  " & msSetBranchCode

        Application.DoEvents()


    End Sub

    Private Sub SetBranchToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles SetBranchToolStripButton.Click

        Dim currentrow As DataGridViewRow
        currentrow = Lanlafen_negaeventsDataGridView.CurrentRow

        If currentrow Is Nothing Then Exit Sub

        ' The code is written by column position, so cell 3 must stay the branch code column; an
        ' empty code is written as an empty string.
        currentrow.Cells(3).Value = msSetBranchCode

    End Sub

    Private Sub SetProvCodeToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles SetProvCodeToolStripButton.Click
        Dim currentrow As DataGridViewRow
        currentrow = Lanlafen_negaeventsDataGridView.CurrentRow

        If currentrow Is Nothing Then Exit Sub

        ' Cell 1 always gets "NE", and cell 2 gets the provider code read at load, which may be
        ' empty.
        currentrow.Cells(1).Value = "NE"
        currentrow.Cells(2).Value = msSetProviderCode

    End Sub
End Class
