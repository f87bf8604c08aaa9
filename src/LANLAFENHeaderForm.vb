Public Class LANLAFENHeaderForm

    Private Sub Lanlafen_headerBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_headerBindingNavigatorSaveItem.Click
        ' ValidateChildren (Mono's Validate does nothing) and EndEdit commit pending edits, typed or
        ' set by code, to the row. Without them, UpdateAll misses the last change.
        Me.ValidateChildren()
        Try
            Me.Lanlafen_headerBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Lanlafen_headerDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        MsgBox("Changes saved successfully!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
    End Sub

    Private Sub LANLAFENHeaderForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_settingsTableAdapter.Fill(Me.Lanlafen_settings_pcDataSet.lanlafen_settings)
        Me.Lanlafen_headerTableAdapter.Fill(Me.Lanlafen_headerDataSet.lanlafen_header)

        'set which submission type is loaded
        Application.DoEvents()
        ' Only "0" and "1" map to list entries. Any other value, or no loaded record, leaves the
        ' list unselected.
        If SubmissionTypeTextBox.Text = "0" Then
            SubmissionTypeComboBox.SelectedIndex = 0
        ElseIf SubmissionTypeTextBox.Text = "1" Then
            SubmissionTypeComboBox.SelectedIndex = 1
        Else
            SubmissionTypeComboBox.SelectedIndex = -1
        End If
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

    Private Sub GetProviderCodeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetProviderCodeButton.Click
        Me.Lanlafen_settingsTableAdapter.Fill(Me.Lanlafen_settings_pcDataSet.lanlafen_settings)
        ' With no settings rows, Current is Nothing and the code is left as it is. Otherwise the
        ' code comes from the row at the binding source's current position.
        If Lanlafen_settingsBindingSource.Current Is Nothing Then Exit Sub
        Dim currentRow As SelroZo.lanlafen_settings_pcDataSet.lanlafen_settingsRow = CType(CType(Lanlafen_settingsBindingSource.Current, DataRowView).Row, SelroZo.lanlafen_settings_pcDataSet.lanlafen_settingsRow)
        ProviderCodeTextBox.Text = currentRow.lanlafen_set_value
    End Sub

    ''' <summary>
    ''' Any index other than 0, including -1, stores "1" in the bound field.
    ''' </summary>
    Private Sub SubmissionTypeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmissionTypeComboBox.SelectedIndexChanged
        If SubmissionTypeComboBox.SelectedIndex = 0 Then
            SubmissionTypeTextBox.Text = "0"
        Else
            SubmissionTypeTextBox.Text = "1"
        End If
    End Sub
End Class
