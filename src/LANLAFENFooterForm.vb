''' <summary>
''' Edits a footer table through data-bound controls and also shows a provider code read from a
''' settings table. Load fills both datasets. Save turns the record count into a whole number,
''' commits pending edits and writes every change through the table adapter manager. The
''' provider-code button refills the settings table and copies the current row's value into a text
''' box.
''' </summary>
Public Class LANLAFENFooterForm

    Private Sub Lanlafen_footerBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_footerBindingNavigatorSaveItem.Click
        Try
            ' Int rounds down, so "12.7" becomes "12" and "-2.5" becomes "-3". Text that cannot
            ' convert throws here, and the IsNumeric check below then stops the save.
            Num_RecordsTextBox.Text = CStr(Int(Num_RecordsTextBox.Text))
        Catch ex As Exception
            MsgBox("Not a valid value!")
        End Try
        If Not IsNumeric(Num_RecordsTextBox.Text) Then
            MsgBox("Please enter a Numeric Value!  No decimal and no commas.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Me.ValidateChildren()
        Try
            ' EndEdit pushes the control's pending edit into the dataset row; without it,
            ' UpdateAll would not see the edit.
            Me.Lanlafen_footerBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Lanlafen_footerDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        MsgBox("Changes saved successfully!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
    End Sub


    Private Sub LANLAFENFooterForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'open settings to get our provider code
        Me.Lanlafen_settingsTableAdapter.Fill(Me.Lanlafen_settings_pcDataSet.lanlafen_settings)
        Me.Lanlafen_footerTableAdapter.Fill(Me.Lanlafen_footerDataSet.lanlafen_footer)
        Application.DoEvents()
    End Sub

    Private Sub GetProviderCodeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetProviderCodeButton.Click
        'get the provider code from the settings table
        Me.Lanlafen_settingsTableAdapter.Fill(Me.Lanlafen_settings_pcDataSet.lanlafen_settings)
        ' Current is Nothing when the settings table has no rows.
        If Me.Lanlafen_settingsBindingSource.Current Is Nothing Then Exit Sub
        ' Current is a DataRowView, so it is unwrapped to the typed settings row.
        Dim r As lanlafen_settings_pcDataSet.lanlafen_settingsRow = CType(CType(Me.Lanlafen_settingsBindingSource.Current, DataRowView).Row, lanlafen_settings_pcDataSet.lanlafen_settingsRow)
        Me.ProviderCodeTextBox.Text = r.lanlafen_set_value
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub Num_RecordsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Num_RecordsTextBox.TextChanged

    End Sub
End Class
