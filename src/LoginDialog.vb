''' <summary>
''' Collects a server name, login ID and password, and closes with OK only when all three are filled
''' and the login ID is not root. Load fills in the server, then Shown presets the login ID and
''' moves focus to the password. Each text box selects all its text on focus, so typing replaces it.
''' </summary>
Public Class LoginDialog

    Private Sub LoginDialog_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Only an empty box is filled: the saved server name is used if there is one, otherwise
        ' Localhost.
        If ServerTextBox.Text = "" Then
            If My.Settings.ServerName = "" Then
                ServerTextBox.Text = "Localhost"
            Else
                ServerTextBox.Text = My.Settings.ServerName
            End If

        End If

    End Sub

    ''' <summary>
    ''' Runs after Load, so each showing resets the login ID and clears any earlier password.
    ''' </summary>
    Private Sub LoginDialog_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        LoginIDTextBox.Text = "admin"
        PasswordTextBox.Text = ""
        PasswordTextBox.Focus()
    End Sub

    Private Sub LoginIDTextBox_GotFocus(sender As Object, e As EventArgs) Handles LoginIDTextBox.GotFocus

        ' Selecting from 0 to the text length highlights everything; for empty text the length is
        ' 0.
        LoginIDTextBox.SelectionStart = 0
        LoginIDTextBox.SelectionLength = Len(LoginIDTextBox.Text)

    End Sub

    Private Sub LoginIDTextBox_TextChanged(sender As Object, e As EventArgs) Handles LoginIDTextBox.TextChanged

    End Sub

    Private Sub PasswordTextBox_GotFocus(sender As Object, e As EventArgs) Handles PasswordTextBox.GotFocus

        PasswordTextBox.SelectionStart = 0
        PasswordTextBox.SelectionLength = Len(PasswordTextBox.Text)

    End Sub

    Private Sub PasswordTextBox_TextChanged(sender As Object, e As EventArgs) Handles PasswordTextBox.TextChanged

    End Sub

    Private Sub ServerTextBox_GotFocus(sender As Object, e As EventArgs) Handles ServerTextBox.GotFocus

        ServerTextBox.SelectionStart = 0
        ServerTextBox.SelectionLength = Len(ServerTextBox.Text)

    End Sub

    Private Sub ServerTextBox_TextChanged(sender As Object, e As EventArgs) Handles ServerTextBox.TextChanged

    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

        ' Checks run in screen order, and the first empty or rejected field gets focus while the
        ' dialog stays open.
        If ServerTextBox.Text = "" Then
            ServerTextBox.Focus()
            Exit Sub
        End If

        If LoginIDTextBox.Text = "" Then
            LoginIDTextBox.Focus()
            Exit Sub
        End If

        ' Case and outer spaces are ignored, so " Root " is rejected too; both fields are cleared.
        If Trim(UCase(LoginIDTextBox.Text)) = "ROOT" Then

            LoginIDTextBox.Text = ""
            PasswordTextBox.Text = ""
            LoginIDTextBox.Focus()
            Exit Sub

        End If

        If PasswordTextBox.Text = "" Then

            PasswordTextBox.Focus()
            Exit Sub

        End If

        ' Setting DialogResult before Close lets the caller see which button ended the dialog.
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

End Class
