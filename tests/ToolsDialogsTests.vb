''' <summary>
''' Tools > Backup and Restore, Setup LANLAFEN Database, Help > Check for Updates and Product
''' Activation, each through its dialog and the stand-ins of stubs/ that .ci/db sets up.
''' </summary>
Public Class ToolsDialogsTests

    ''' <summary>Runs action while every message box is answered OK; gives their texts.</summary>
    Private Function Answered(ByVal action As Action) As List(Of String)
        ' Collects the text of each message box met, in the order they appear.
        Dim said As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        ' Every 100 ms, each visible message box has its text read from a private field by
        ' reflection and is then closed with OK. A password dialog that is visible and enabled
        ' gets "guess" typed in and its OK clicked.
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                        said.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                        f.DialogResult = DialogResult.OK
                    ElseIf TypeOf f Is SelroZo.EnterPasswordDialog AndAlso f.Visible AndAlso f.Enabled Then
                        Dim password = DirectCast(f, SelroZo.EnterPasswordDialog)
                        password.PasswordTextBox.Text = "guess"
                        ' The OK click is queued with BeginInvoke, so it runs later from the UI
                        ' thread's message loop rather than inside this tick handler.
                        password.BeginInvoke(New Action(AddressOf password.OK_Button.PerformClick))
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            ' Disposing the timer stops it, so it answers no message boxes shown after the action
            ' returns.
            timer.Dispose()
        End Try
        Return said
    End Function

    Private Sub Pump(ByVal done As Func(Of Boolean))
        ' Pumps messages until the condition holds or 30 seconds pass. It returns either way, so
        ' callers must assert afterwards on what they need.
        Dim until = Now.AddSeconds(30)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Private Function Shown(Of T As Form)(ByVal f As T) As T
        TestDatabase.SignIn()
        ' The dialogs read the server name from settings. It is set back to Localhost here because
        ' one test points it at a host that cannot be reached.
        SelroZo.My.MySettings.Default.ServerName = "Localhost"
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs action with mysql and mysqldump (and mysql.exe in the folder it is given)
    ''' logging their command lines before they hand on to the real tools; gives the log.</summary>
    Private Function CommandLinesOf(ByVal action As Action(Of String)) As String
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "ztcmdlines")
        Dim log = IO.Path.Combine(folder, "cmdlines.log")
        Dim path = Environment.GetEnvironmentVariable("PATH")
        IO.Directory.CreateDirectory(folder)
        For Each tool In {"mysql", "mysqldump", "mysql.exe"}
            ' Each tool becomes a shell script that appends its arguments to the log and then
            ' execs the real /usr/bin binary with the same arguments. For mysql.exe, the ".exe" is
            ' dropped when naming that binary.
            IO.File.WriteAllText(IO.Path.Combine(folder, tool), "#!/bin/sh" & vbLf & "echo ""$*"" >> '" & log & "'" & vbLf & "exec /usr/bin/" & tool.Replace(".exe", "") & " ""$@""" & vbLf)
            ' The scripts are made executable, and the test waits for chmod so none is run before
            ' it can execute.
            Diagnostics.Process.Start("chmod", "+x " & IO.Path.Combine(folder, tool)).WaitForExit()
        Next
        ' The log is emptied so that it returns only the command lines of this action.
        IO.File.WriteAllText(log, "")
        ' Putting the folder first on PATH, with the colon separator, makes these scripts be found
        ' before the real tools.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
        Try
            action(folder)
            Return IO.File.ReadAllText(log)
        Finally
            ' PATH is restored and the folder removed even when the action throws.
            Environment.SetEnvironmentVariable("PATH", path)
            IO.Directory.Delete(folder, True)
        End Try
    End Function

    ' The database password reaches the tools on no command line.
    <Fact>
    Public Sub BackupThenRestoreBringsRowsBack()
        ' Deleting first clears a row left by an earlier run, so the insert starts from one known
        ' row.
        TestDatabase.Execute("DELETE FROM lanlafen_branch_codes WHERE branchcode = 'ztbak'")
        TestDatabase.Execute("INSERT INTO lanlafen_branch_codes (branchcode, branchname) VALUES ('ztbak', 'Before backup')")
        Dim backupFile As String = ""
        Try
            Dim lines = CommandLinesOf(
                Sub(folder)
                    Using f = Shown(New SelroZo.BackupLANLAFENDataDialog())
                        Assert.Contains("Backup LANLAFEN Data completed successfully!", Answered(Sub() f.BackupLANLAFENButton.PerformClick()))
                        ' The file name is the label text after its "File Created:" caption,
                        ' resolved under C:/LANLAFEN_BACKUP.
                        backupFile = IO.Path.GetFullPath("C:/LANLAFEN_BACKUP/" & f.BackupFileLabel.Text.Replace("File Created:", "").Trim())
                    End Using
                End Sub)
            Assert.Contains("'ztbak','Before backup'", IO.File.ReadAllText(backupFile))
            ' The logged dump command must name the database followed by the lanlafen_settings
            ' table.
            Assert.Contains("citrussldb lanlafen_settings", lines)
            Assert.DoesNotContain("PASSWORD", lines)

            ' The row is changed after the backup, so only the restore can bring "Before backup"
            ' back.
            TestDatabase.Execute("UPDATE lanlafen_branch_codes SET branchname = 'Changed' WHERE branchcode = 'ztbak'")
            lines = CommandLinesOf(
                Sub(folder)
                    Using f = Shown(New SelroZo.RestoreLANLAFENDataDialog())
                        ' The restore dialog is given the scripts' folder, where the logging
                        ' mysql.exe waits.
                        f.BackupFolderTextBox.Text = folder
                        f.BackupFileTextBox.Text = backupFile
                        f.AdminPwdTextBox.Text = TestDatabase.AdminPassword
                        Assert.Contains("Restore LANLAFEN Data completed successfully!", Answered(Sub() f.RestoreLANLAFENButton.PerformClick()))
                    End Using
                End Sub)
            ' The restore must connect to Localhost as root.
            Assert.Contains("-hLocalhost -uroot", lines)
            Assert.DoesNotContain("PASSWORD", lines)
            Assert.Equal("Before backup", TestDatabase.Scalar("SELECT branchname FROM lanlafen_branch_codes WHERE branchcode = 'ztbak'"))
        Finally
            TestDatabase.Execute("DELETE FROM lanlafen_branch_codes WHERE branchcode = 'ztbak'")
            ' backupFile stays empty if the backup never set it, and then there is nothing to
            ' delete.
            If backupFile <> "" Then IO.File.Delete(backupFile)
        End Try
    End Sub

    ' A dump from a server that can't be reached, or a restore of a file that is no backup, is
    ' told as failed.
    <Fact>
    Public Sub BackupAndRestoreThatFailAreToldSo()
        ' Files already in the backup folder are remembered, so Finally deletes only the files
        ' this test made.
        Dim kept = IO.Directory.GetFiles("C:/LANLAFEN_BACKUP")
        Dim notABackup = IO.Path.GetFullPath("C:/LANLAFEN_BACKUP/ztnotabackup.bak")
        Try
            Using f = Shown(New SelroZo.BackupLANLAFENDataDialog())
                ' A name under .invalid never resolves, so the dump cannot reach a server.
                SelroZo.My.MySettings.Default.ServerName = "ztnohost.invalid"
                Assert.Contains(Answered(Sub() f.BackupLANLAFENButton.PerformClick()), Function(said) said.StartsWith("Backup LANLAFEN Data failed!"))
            End Using

            IO.File.WriteAllText(notABackup, "This is not a backup;")
            Using f = Shown(New SelroZo.RestoreLANLAFENDataDialog())
                f.BackupFileTextBox.Text = notABackup
                f.AdminPwdTextBox.Text = TestDatabase.AdminPassword
                ' Exactly one message must appear: the failure, with no success message alongside
                ' it.
                Assert.Equal({"Restore LANLAFEN Data failed!"}, Answered(Sub() f.RestoreLANLAFENButton.PerformClick()))
            End Using
        Finally
            SelroZo.My.MySettings.Default.ServerName = "Localhost"
            For Each made In IO.Directory.GetFiles("C:/LANLAFEN_BACKUP").Except(kept)
                IO.File.Delete(made)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub SetupDatabaseFeedsTheScriptToTheServer()
        ' COM_CREATE_DB counts the CREATE DATABASE statements the server has run. A rise shows the
        ' script reached the server, though the counter is global and counts other clients'
        ' statements too.
        Dim created = Function() CLng(TestDatabase.Scalar("SELECT VARIABLE_VALUE FROM information_schema.GLOBAL_STATUS WHERE VARIABLE_NAME = 'COM_CREATE_DB'"))
        Dim before = created()
        Dim lines = CommandLinesOf(
            Sub(folder)
                Using f = Shown(New SelroZo.SetupCISADBDialog())
                    f.PwdTextBox.Text = "SETUP_PASSWORD"
                    Assert.Contains("LANLAFEN Database Setup completed successfully!", Answered(Sub() f.SetupCISADBButton.PerformClick()))
                End Using
            End Sub)
        Assert.True(created() > before)
        Assert.Contains("-uroot", lines)
        Assert.DoesNotContain("PASSWORD", lines)
        ' Every table the script names after CREATE TABLE IF NOT EXISTS must exist exactly once in
        ' citrussldb.
        For Each table As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(IO.File.ReadAllText("cisadbupdate1.sql"), "CREATE TABLE IF NOT EXISTS (\w+)")
            Assert.Equal(1L, TestDatabase.Scalar("SELECT COUNT(*) FROM information_schema.TABLES WHERE TABLE_SCHEMA = 'citrussldb' AND TABLE_NAME = @t", "@t", table.Groups(1).Value))
        Next
    End Sub

    <Fact>
    Public Sub UpdateIsFetchedOnlyWhenTheServedVersionIsNewer()
        ' From the test assembly's folder, the path goes four levels up to stubs/ftp, where the
        ' ini and the installer are read from.
        Dim served = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ToolsDialogsTests).Assembly.Location), "../../../../stubs/ftp/")
        Dim ini = served & "welneto_lanlafen_dm_latest_installer.ini"
        Dim given = IO.File.ReadAllText(ini)
        ' The program version is set equal to the first ini's version, so that case must report no
        ' update.
        SelroZo.gsAppVersion = "2.27"
        Try
            IO.File.WriteAllText(ini, "[PROGRAM_UPDATE]" & vbCrLf & "VERSION=2.27" & vbCrLf & "INSTALLER=ztbak_setup.exe" & vbCrLf)
            Dim said As List(Of String) = Nothing
            Using f = Shown(New SelroZo.CheckForUpdatesDialog())
                ' Pumping stops once the dialog has disposed itself after its message.
                said = Answered(Sub() Pump(Function() f.IsDisposed))
            End Using
            Assert.Equal({"No updates available yet!"}, said)

            ' This ini uses other letter case and spaces around the equals signs, and the dialog
            ' is still expected to find version 2.28 in it.
            IO.File.WriteAllText(ini, "[Program_Update]" & vbCrLf & "Version = 2.28" & vbCrLf & "Installer = ztbak_setup.exe" & vbCrLf)
            IO.File.WriteAllText(served & "ztbak_setup.exe", "stand-in installer 2.28")
            Using f = Shown(New SelroZo.CheckForUpdatesDialog())
                ' 23 is the length in characters of the installer text written just above, so the
                ' wait ends only when the whole file has arrived.
                Pump(Function() IO.File.Exists("C:/SOLMELINAPPS/ztbak_setup.exe") AndAlso New IO.FileInfo("C:/SOLMELINAPPS/ztbak_setup.exe").Length = 23)
                Threading.Thread.Sleep(300)
                ' Once fetched, the installer is started and the program ended: not in a test.
                f.bWorker = Nothing
                Assert.Equal("File:  ztbak_setup.exe", f.FileLabel.Text)
            End Using
            ' The fetched installer must match the served file byte for byte in its text.
            Assert.Equal("stand-in installer 2.28", IO.File.ReadAllText("C:\SOLMELINAPPS\ztbak_setup.exe"))
        Finally
            IO.File.WriteAllText(ini, given)
            IO.File.Delete(served & "ztbak_setup.exe")
            IO.File.Delete("C:/SOLMELINAPPS/ztbak_setup.exe")
        End Try
    End Sub

    <Fact>
    Public Sub ActivationIsRefused()
        Using f = Shown(New SelroZo.ProductActivationDialog())
            ' "ab" is refused and "abc" below is accepted, so three characters is the shortest
            ' user name taken.
            f.CoopNameTextBox.Text = "Short Coop"
            f.UserNameTextBox.Text = "ab"
            Assert.Equal({"Please enter longer User Name!"}, Answered(Sub() f.RegisterButton.PerformClick()))
            f.UserNameTextBox.Text = "abc"
            Assert.Empty(Answered(Sub() f.RegisterButton.PerformClick()))
            Assert.Equal("STATUS:  Registration not found!", f.StatusLabel.Text)

            ' With no account number, OK keeps the dialog open and reports that in the status.
            f.OK_Button.PerformClick()
            Assert.Equal("STATUS:  No Account Number!", f.StatusLabel.Text)

            ' Activate Offline asks for a password, which the timer answers with "guess" and which
            ' is refused.
            Assert.Equal({"Incorrect Password!"}, Answered(Sub() f.ActivateOfflineButton.PerformClick()))
            ' The button caption is unchanged and the licence text box stays read-only after the
            ' refusal.
            Assert.Equal("  Activate Offline", f.ActivateOfflineButton.Text)
            Assert.True(f.LicenseStatusTextBox.ReadOnly)
        End Using
        ' Clearing the default instance makes the next use create a fresh password dialog instead
        ' of reusing this one.
        SelroZo.My.MyProject.Forms.EnterPasswordDialog = Nothing
        Assert.NotEqual("ACTIVATED", SelroZo.My.MySettings.Default.LicenseStatus)
    End Sub
End Class
