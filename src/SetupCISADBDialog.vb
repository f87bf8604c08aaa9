' Runs a MySQL setup script from a dialog. After a password check and a confirmation, it checks
' that cisadbupdate1.sql and mysql.exe are in the current directory. It then pipes the script into
' mysql through cmd and reports the exit code. The database password goes into a temporary option
' file, which is deleted once the process ends. The Shown handler clears the password box and the
' status label each time the dialog opens.
Imports MySql.Data
Imports MySql.Data.MySqlClient

Public Class SetupCISADBDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting DialogResult before closing passes OK back to a caller that opened the form with
        ' ShowDialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        Me.Close()

    End Sub

    Private Sub SetupCISADBButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupCISADBButton.Click

        Dim setupfile, mysqlfile As String
        Dim CurrentDir As String
        Dim command, optionfile As String
        Dim proc As Process
        Dim startinfo As New ProcessStartInfo()

        If PwdTextBox.Text <> "SETUP_PASSWORD" Then
            MsgBox("Incorrect Password!  Please try again.", MsgBoxStyle.Exclamation)
            PwdTextBox.Focus()
            Exit Sub
        End If

        ' DefaultButton2 makes Cancel the default, so pressing Enter does not start the setup.
        If MsgBox("Congratulations!  This will setup the LANLAFEN Database." & vbCrLf & "Click OK to continue...", MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Question) = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        ' Both file checks below look in the current directory, which also becomes the working
        ' directory where cmd resolves mysql and the script name.
        CurrentDir = Environment.CurrentDirectory
        setupfile = "cisadbupdate1.sql"

        'check existence of cisadbupdate1.sql
        If Not My.Computer.FileSystem.FileExists(Environment.CurrentDirectory & "\" & setupfile) Then
            MsgBox("SQL Script, " & setupfile & ", File Not Found!" & vbCrLf & "Setup process aborted.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        mysqlfile = "mysql.exe"

        If Not My.Computer.FileSystem.FileExists(Environment.CurrentDirectory & "\" & mysqlfile) Then
            MsgBox("File mysql.exe Not Found!" & vbCrLf & "Setup process aborted.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The server name is pasted into a cmd command line, so only letters, digits, dot,
        ' underscore, colon and hyphen pass. For example, "db01.local" passes, but "host & x"
        ' fails on its spaces and ampersand. A Nothing setting is tested as empty, which matches.
        If Not System.Text.RegularExpressions.Regex.IsMatch(If(My.Settings.ServerName, ""), "^[A-Za-z0-9._:-]*$") Then
            MsgBox("Invalid server name!" & vbCrLf & "Setup process aborted.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If


        ' DoEvents runs while mysql works, so these buttons are disabled to stop a second click
        ' from starting another run.
        SetupCISADBButton.Enabled = False
        CloseButton.Enabled = False

        StatusLabel.Visible = True

        ' The password reaches mysql in an option file in this user's temp folder, so it is on no
        ' command line that other processes can read.
        optionfile = IO.Path.GetTempFileName()
        IO.File.WriteAllText(optionfile, "[client]" & vbCrLf & "password=DB_PASSWORD" & vbCrLf)
        ' mysql accepts --defaults-extra-file only as its first option. The "<" redirect is
        ' handled by cmd and feeds the script to mysql's standard input.
        command = "mysql --defaults-extra-file=""" & optionfile & """ -h" & My.Settings.ServerName & " -uroot < " & setupfile

        With startinfo
            .FileName = "cmd"
            ' With /c, cmd exits after the command, so its exit code is the one checked below.
            .Arguments = "/c" & command
            .UseShellExecute = True
            .CreateNoWindow = True
            .WindowStyle = ProcessWindowStyle.Hidden
            .WorkingDirectory = CurrentDir

        End With

        proc = New Process()

        proc.StartInfo = startinfo

        proc.Start()

        ' Polling every 100 ms with DoEvents keeps the form repainting instead of freezing until
        ' mysql exits.
        Do Until proc.WaitForExit(100)
            Application.DoEvents()
        Loop

        ' ExitCode must be read before Dispose releases the process handle.
        Dim exitcode As Integer = proc.ExitCode

        proc.Dispose()
        IO.File.Delete(optionfile)

        Application.DoEvents()

        If exitcode <> 0 Then
            MsgBox("LANLAFEN Database Setup failed! (exit code " & exitcode & ")", MsgBoxStyle.Exclamation)

            StatusLabel.Text = "Setup Failed!"
        Else
            MsgBox("LANLAFEN Database Setup completed successfully!", MsgBoxStyle.Information)

            StatusLabel.Text = "Setup Done!"
        End If

        SetupCISADBButton.Enabled = True
        CloseButton.Enabled = True

    End Sub

    Private Sub SetupCISADBDialog_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        StatusLabel.Visible = False

        PwdTextBox.Text = ""

        PwdTextBox.Focus()

        Application.DoEvents()

    End Sub

    'no longer referenced, as cisadbupdate1.sql has setup rollcallheaders table with -1 value in lanlafen_settings.lanlafen_rollcallkey
    Private Function fnCheckCISADBCreated() As Boolean

        '-1 is the default non-existent lanlafen_rollcallkey value...return True if it is set to -1

        Dim ConDetails As New MySqlConnection
        Dim cmd As MySqlCommand
        Dim retkeyvalue As Integer
        Dim sqlstr As String

        'Check Connection to Welneto Data Manager
        ConDetails.ConnectionString = My.Settings.citrussldbConnectionString
        ConDetails.Open()

        sqlstr = "SELECT * FROM lanlafen_settings"
        cmd = New MySqlCommand(sqlstr, ConDetails)

        Try
            ' ExecuteScalar returns the first column of the first row of lanlafen_settings. A
            ' MySqlException, such as a missing table, is treated as -1.
            retkeyvalue = Convert.ToInt32(cmd.ExecuteScalar())
        Catch myeX As MySqlException
            retkeyvalue = -1
        End Try

        ConDetails.Close()

        If retkeyvalue = -1 Then
            fnCheckCISADBCreated = True
        Else
            fnCheckCISADBCreated = False
        End If


    End Function

End Class
