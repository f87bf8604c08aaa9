''' <summary>
''' Loads the "admin" user row when the form opens, and checks the typed text against that row's
''' password when OK is clicked. A match closes the dialog with OK. A wrong password, or no row
''' being found, closes it with Cancel. Blank input keeps the dialog open so the user can try again.
''' </summary>
Public Class GetAdminPasswordDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If AdminPasswordTextBox.Text.Trim = "" Then
            MsgBox("Please enter Admin Password!", MsgBoxStyle.Exclamation)
            AdminPasswordTextBox.Focus()
            Return
        End If

        ' With no row loaded for "admin", there is nothing to compare against, so this is reported
        ' the same way as a wrong password.
        If Me.UserLookupBindingSource.Current Is Nothing Then
            MsgBox("Incorrect Password!", MsgBoxStyle.Exclamation)
            DialogResult = System.Windows.Forms.DialogResult.Cancel
            Close()
            Return
        End If

        Dim usersRow As UserLookupDataSet.usersRow = _
         DirectCast(DirectCast(Me.UserLookupBindingSource.Current, _
        DataRowView).Row, UserLookupDataSet.usersRow)

        ' The comparison uses the untrimmed text, so leading or trailing spaces cause a mismatch
        ' even though the blank check above trimmed them.
        If AdminPasswordTextBox.Text <> usersRow.password Then
            MsgBox("Incorrect Password!", MsgBoxStyle.Exclamation)
            DialogResult = System.Windows.Forms.DialogResult.Cancel
            Close()
            Return
        End If

        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub GetAdminPasswordDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' OK_Button_Click reads the current row, which relies on this fill having run first.
        Me.UsersTableAdapter.Fill(Me.UserLookupDataSet.users, "admin")
    End Sub

    Private Sub GetAdminPasswordDialog_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        AdminPasswordTextBox.Text = "" 'reset prior to display after a failed attempt.
        AdminPasswordTextBox.Focus()
    End Sub

End Class
