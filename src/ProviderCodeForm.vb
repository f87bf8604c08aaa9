''' <summary>
''' Shows a settings table in a data-bound text box and saves edits back to the database through the
''' table adapter manager. Save allows only an 8-character value and reports success or the error
''' message.
''' </summary>
Public Class ProviderCodeForm

    Private Sub Lanlafen_settingsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Lanlafen_settingsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Lanlafen_settings_pcDataSet)

    End Sub

    Private Sub ProviderCodeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the dataset table behind the binding source; saving later writes changes from this
        ' same table.
        Me.Lanlafen_settingsTableAdapter.Fill(Me.Lanlafen_settings_pcDataSet.lanlafen_settings)

        Application.DoEvents()

    End Sub

    Private Sub ProviderCodeForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Lanlafen_set_valueTextBox.Focus()
        Application.DoEvents()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        ' Checks only the length: 7 or 9 characters stop here with nothing written, while any 8
        ' characters, spaces included, pass.
        If Lanlafen_set_valueTextBox.Text.Length <> 8 Then
            MsgBox("Please enter exactly 8 characters for the Provider Code!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If


        Me.Validate()
        Try
            ' Commits the text box's pending edit to the dataset row first, so UpdateAll sees the
            ' change.
            Lanlafen_settingsBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Lanlafen_settings_pcDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        MsgBox("Record saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        Me.Close()
    End Sub
End Class
