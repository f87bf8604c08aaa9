Imports System.IO
Imports System.Net

Public Class ProductActivationDialog

    ''' <summary>
    ''' The four lookups run in a fixed order, and the last one depends on the account number set by
    ''' the third. A "Registration not found!" reply leaves that box and its setting unchanged.
    ''' GetResponse throws on network errors and HTTP error codes, and nothing here catches that, so
    ''' any lookups after a failure do not run.
    ''' </summary>
    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.StatusLabel.Text = "STATUS:  "

        ' Any reply other than the exact not-found text is taken as the coop name and saved, and
        ' that includes an empty body.
        Dim url As String = "https://licensing.example/addonlic/activate_coopname.php?key=" & Me.InstallationDateTextBox.Text
        ' This setting is process-wide, so it also applies to every later connection, not only to
        ' this request.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        Dim request As WebRequest = WebRequest.Create(url)
        Dim response As WebResponse = request.GetResponse()
        Dim data As Stream = response.GetResponseStream()
        Dim reader As New StreamReader(data)
        Dim responseFromServer As String = reader.ReadToEnd()
        ' Closing the reader also closes the response stream, and closing the response releases
        ' the connection.
        reader.Close()
        response.Close()
        If responseFromServer = "Registration not found!" Then
            Me.StatusLabel.Text = "STATUS:  " & responseFromServer
        Else
            Me.CoopNameTextBox.Text = responseFromServer
            My.Settings.CoopName = Me.CoopNameTextBox.Text
            My.Settings.Save()
            Me.StatusLabel.Text = "STATUS:  Coop Name updated!"
        End If

        ' The handler runs on the UI thread without yielding, so each status text is overwritten
        ' before it can be painted; only the last one set stays visible.
        Me.StatusLabel.Text = "STATUS:  "

        url = "https://licensing.example/addonlic/activate_username.php?key=" & Me.InstallationDateTextBox.Text
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        request = WebRequest.Create(url)
        response = request.GetResponse()
        data = response.GetResponseStream()
        reader = New StreamReader(data)
        responseFromServer = reader.ReadToEnd()
        reader.Close()
        response.Close()
        If responseFromServer = "Registration not found!" Then
            Me.StatusLabel.Text = "STATUS:  " & responseFromServer
        Else
            Me.UserNameTextBox.Text = responseFromServer
            My.Settings.UserName = Me.UserNameTextBox.Text
            My.Settings.Save()
            Me.StatusLabel.Text = "STATUS:  User Name updated!"
        End If

        Me.StatusLabel.Text = "STATUS:  "

        url = "https://licensing.example/addonlic/activate_acctno.php?key=" & Me.InstallationDateTextBox.Text
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        request = WebRequest.Create(url)
        response = request.GetResponse()
        data = response.GetResponseStream()
        reader = New StreamReader(data)
        responseFromServer = reader.ReadToEnd()
        reader.Close()
        response.Close()
        If responseFromServer = "Registration not found!" Then
            Me.StatusLabel.Text = "STATUS:  " & responseFromServer
        Else
            Me.ClientAccountNumberTextBox.Text = responseFromServer
            My.Settings.AccountNumber = Me.ClientAccountNumberTextBox.Text
            My.Settings.Save()
            Me.StatusLabel.Text = "STATUS:  Account Number issued!"
        End If

        ' The test reads the box, not the reply. A number loaded from settings therefore still
        ' lets activation run even when the lookup above returned not found.
        If Me.ClientAccountNumberTextBox.Text.Trim = "" Then
            Me.StatusLabel.Text = "STATUS:  No Account Number!"
        Else
            Me.StatusLabel.Text = "STATUS:  "

            url = "https://licensing.example/addonlic/activate_app.php?key=" & Me.InstallationDateTextBox.Text
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            request = WebRequest.Create(url)
            response = request.GetResponse()
            data = response.GetResponseStream()
            reader = New StreamReader(data)
            responseFromServer = reader.ReadToEnd()
            reader.Close()
            response.Close()
            ' Reply cases in order: not found; empty, meaning no activation exists; equal to the
            ' expiration date already shown, meaning nothing new; anything else is taken as the
            ' new expiration date.
            If responseFromServer.ToString = "Registration not found!" Then
                Me.StatusLabel.Text = "STATUS:  " & responseFromServer.ToString
            ElseIf responseFromServer.ToString = "" Then
                Me.StatusLabel.Text = "STATUS:  Activation not issued!"
            ElseIf Me.ExpirationDateTextBox.Text = responseFromServer.ToString Then
                Me.StatusLabel.Text = "STATUS:  Activation not updated!"
                ' The expired flag is reported to the service only when the dates match and the
                ' box already reads EXPIRED. The service's reply then becomes the status text.
                If Me.LicenseStatusTextBox.Text = "EXPIRED" Then
                    url = "https://licensing.example/addonlic/app_setexpired.php?key=" & Me.InstallationDateTextBox.Text
                    ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                    request = WebRequest.Create(url)
                    response = request.GetResponse()
                    data = response.GetResponseStream()
                    reader = New StreamReader(data)
                    responseFromServer = reader.ReadToEnd()
                    reader.Close()
                    response.Close()
                    Me.StatusLabel.Text = "STATUS:  " & responseFromServer
                End If
            Else
                ' The reply is stored as text without being parsed as a date, so whatever format
                ' the service returns is what gets saved.
                Me.ExpirationDateTextBox.Text = responseFromServer.ToString
                Me.LicenseStatusTextBox.Text = "ACTIVATED"

                My.Settings.ExpirationDate = Me.ExpirationDateTextBox.Text
                My.Settings.LicenseStatus = "ACTIVATED"
                My.Settings.Save()

                Me.StatusLabel.Text = "STATUS:  Activation done!"

                ' The reply to this confirmation is read but not used, so the status stays
                ' "Activation done!".
                url = "https://licensing.example/addonlic/app_setactivated.php?key=" & Me.InstallationDateTextBox.Text
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                request = WebRequest.Create(url)
                response = request.GetResponse()
                data = response.GetResponseStream()
                reader = New StreamReader(data)
                responseFromServer = reader.ReadToEnd()
                reader.Close()
                response.Close()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Closes without touching settings, so any unsaved offline edits are dropped.
    ''' </summary>
    Private Sub Cancel_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' The blank checks trim the text, but the length checks count the raw characters. For example,
    ''' "Coop A" followed by four spaces has a length of 10 and passes the 10-character minimum.
    ''' </summary>
    Private Sub RegisterButton_Click(sender As System.Object, e As System.EventArgs) Handles RegisterButton.Click
        Me.StatusLabel.Text = "STATUS:  "
        If Me.CoopNameTextBox.Text.Trim = "" Then
            MsgBox("Please enter your Cooperative Name!", MsgBoxStyle.Exclamation)
            Me.CoopNameTextBox.Focus()
            Exit Sub
        End If
        If Me.CoopNameTextBox.TextLength < 10 Then
            MsgBox("Please enter longer Coop Name!", MsgBoxStyle.Exclamation)
            Me.CoopNameTextBox.Focus()
            Exit Sub
        End If
        If Me.UserNameTextBox.Text.Trim = "" Then
            MsgBox("Please enter your User Name!", MsgBoxStyle.Exclamation)
            Me.UserNameTextBox.Focus()
            Exit Sub
        End If
        If Me.UserNameTextBox.TextLength < 3 Then
            MsgBox("Please enter longer User Name!", MsgBoxStyle.Exclamation)
            Me.UserNameTextBox.Focus()
            Exit Sub
        End If
        ' The four text fields are percent-escaped with EscapeDataString, so spaces or ampersands
        ' in a name cannot split the query string.
        Dim url As String = "https://licensing.example/addonlic/register.php?key=" & Me.InstallationDateTextBox.Text
        url = url & "&coopname=" & Uri.EscapeDataString(Me.CoopNameTextBox.Text)
        url = url & "&username=" & Uri.EscapeDataString(Me.UserNameTextBox.Text)
        url = url & "&pcname=" & Uri.EscapeDataString(Me.ComputerNameTextBox.Text)
        url = url & "&appcode=" & Uri.EscapeDataString(Me.ApplicationCodeTextBox.Text)
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        Dim request As WebRequest = WebRequest.Create(url)
        Dim response As WebResponse = request.GetResponse()
        Dim data As Stream = response.GetResponseStream()
        Dim reader As New StreamReader(data)
        Dim responseFromServer As String = reader.ReadToEnd()
        reader.Close()
        response.Close()
        Me.StatusLabel.Text = "STATUS:  " & responseFromServer.ToString
        ' Settings are written only on the exact "Registration done!" reply. Any other reply is
        ' just shown in the status label.
        If responseFromServer = "Registration done!" Then
            ' The AccountNumber setting is blanked, but the account box keeps its text until the
            ' next OK lookup or until the dialog is shown again.
            My.Settings.AccountNumber = ""
            My.Settings.CoopName = Me.CoopNameTextBox.Text
            My.Settings.UserName = Me.UserNameTextBox.Text
            My.Settings.ComputerName = Me.ComputerNameTextBox.Text
            My.Settings.AppCode = Me.ApplicationCodeTextBox.Text
            My.Settings.InstallationDate = Me.InstallationDateTextBox.Text
            My.Settings.ExpirationDate = Me.ExpirationDateTextBox.Text
            My.Settings.LicenseStatus = Me.LicenseStatusTextBox.Text
            My.Settings.Save()
        End If
    End Sub

    Private Sub ActivateOfflineButton_Click(sender As System.Object, e As System.EventArgs) Handles ActivateOfflineButton.Click
        ' The button caption doubles as the mode flag. The comparison includes the two leading
        ' spaces, so the designer caption must match this text exactly.
        If Me.ActivateOfflineButton.Text = "  Activate Offline" Then
            ' This uses the default form instance, so its DialogResult can be read after
            ' ShowDialog returns. Any result other than OK leaves every box locked.
            My.Forms.EnterPasswordDialog.ShowDialog(Me)
            If My.Forms.EnterPasswordDialog.DialogResult = System.Windows.Forms.DialogResult.OK Then
                Me.ActivateOfflineButton.Text = "  Save Activation"
                Me.ClientAccountNumberTextBox.ReadOnly = False
                Me.CoopNameTextBox.ReadOnly = False
                Me.UserNameTextBox.ReadOnly = False
                Me.ComputerNameTextBox.ReadOnly = False
                Me.ApplicationCodeTextBox.ReadOnly = False
                Me.InstallationDateTextBox.ReadOnly = False
                Me.ExpirationDateTextBox.ReadOnly = False
                Me.LicenseStatusTextBox.ReadOnly = False
                Me.ClientAccountNumberTextBox.Focus()
            End If
        Else
            Me.ActivateOfflineButton.Text = "  Activate Offline"

            ' The boxes are copied to settings one to one, mirroring the mapping Shown uses to
            ' load them, so the next opening shows exactly what was saved here.
            My.Settings.AccountNumber = Me.ClientAccountNumberTextBox.Text
            My.Settings.CoopName = Me.CoopNameTextBox.Text
            My.Settings.UserName = Me.UserNameTextBox.Text
            My.Settings.ComputerName = Me.ComputerNameTextBox.Text
            My.Settings.AppCode = Me.ApplicationCodeTextBox.Text
            My.Settings.InstallationDate = Me.InstallationDateTextBox.Text
            My.Settings.ExpirationDate = Me.ExpirationDateTextBox.Text
            My.Settings.LicenseStatus = Me.LicenseStatusTextBox.Text
            My.Settings.Save()

            ' Coop and user name stay editable after saving, while the other six boxes are locked
            ' again.
            Me.ClientAccountNumberTextBox.ReadOnly = True
            Me.CoopNameTextBox.ReadOnly = False
            Me.UserNameTextBox.ReadOnly = False
            Me.ComputerNameTextBox.ReadOnly = True
            Me.ApplicationCodeTextBox.ReadOnly = True
            Me.InstallationDateTextBox.ReadOnly = True
            Me.ExpirationDateTextBox.ReadOnly = True
            Me.LicenseStatusTextBox.ReadOnly = True

        End If
    End Sub

    ''' <summary>
    ''' The boxes are filled in Shown rather than Load. DoEvents lets the form paint before the
    ''' settings are read into the boxes.
    ''' </summary>
    Private Sub ProductActivationDialog_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        System.Windows.Forms.Application.DoEvents()

        Me.ClientAccountNumberTextBox.Text = My.Settings.AccountNumber
        Me.CoopNameTextBox.Text = My.Settings.CoopName
        Me.UserNameTextBox.Text = My.Settings.UserName
        Me.ComputerNameTextBox.Text = My.Settings.ComputerName
        Me.ApplicationCodeTextBox.Text = My.Settings.AppCode
        Me.InstallationDateTextBox.Text = My.Settings.InstallationDate
        Me.ExpirationDateTextBox.Text = My.Settings.ExpirationDate
        Me.LicenseStatusTextBox.Text = My.Settings.LicenseStatus

    End Sub

End Class
