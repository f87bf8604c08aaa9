' Backs up a fixed list of tables from the citrussldb MySQL database into a timestamped .bak file,
' by running mysqldump through cmd in a folder the user picks. When the dialog is shown, it hides
' the status labels. The first time, it creates C:\LANLAFEN_BACKUP and copies the MySQL client
' tools into it from the current directory, then loads the saved folder into the text box. The
' backup handler checks the folder and the tool, saves the folder back to My.Settings, waits for
' the dump while keeping the UI responsive, then reports the result using the exit code.
Option Explicit On

Public Class BackupLANLAFENDataDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseButton.Click

        ' Only an OK result copies the path, so cancelling the browser leaves the typed folder as
        ' it was.
        If Me.FolderBrowserDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.BackupFolderTextBox.Text = Me.FolderBrowserDialog.SelectedPath
        End If
    End Sub


    Private Sub BackupLANLAFENButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupLANLAFENButton.Click
        Dim BackupFolder As String
        Dim MysqlDumpFile As String
        Dim TimeStamp As String, BackupFile As String
        Dim CommandSQL As String, myProcess As System.Diagnostics.Process
        Dim OptionFile As String
        Dim SQLinfo As ProcessStartInfo

        ' The folder is checked before it is saved, so a path that does not exist never replaces
        ' the stored setting.
        If My.Computer.FileSystem.DirectoryExists(Me.BackupFolderTextBox.Text.Trim) = False Then
            MsgBox("Folder or Path Not Found!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Saving here is what makes the next Shown event preload this folder.
        My.Settings.BackupFolder = Me.BackupFolderTextBox.Text.Trim
        My.Settings.Save()

        BackupFolder = Me.BackupFolderTextBox.Text.Trim
        MysqlDumpFile = "mysqldump.exe"

        ' mysqldump is run by bare name with the backup folder as working directory, so the tool
        ' must sit in that folder; Shown copies it only into C:\LANLAFEN_BACKUP.
        If Not My.Computer.FileSystem.FileExists(BackupFolder & "\" & MysqlDumpFile) Then
            MsgBox("File mysqldump.exe Not Found!" & vbNewLine & "Backup process aborted.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        'disbale buttons
        Me.BackupLANLAFENButton.Enabled = False
        Me.CloseButton.Enabled = False
        Me.StatusLabel.Visible = True

        ' The stamp is 14 digits, running from year down to second, so two runs started in the
        ' same second produce the same name and the redirect overwrites the earlier file.
        TimeStamp = Now.ToString("yyyyMMddHHmmss")
        BackupFile = "lanlafen_data_backup_" & TimeStamp & ".bak"

        ' The password reaches mysqldump in an option file in this user's temp folder, so it is on
        ' no command line that other processes can read.
        OptionFile = IO.Path.GetTempFileName()
        ' The [client] section is the group that mysqldump reads from the file given by
        ' --defaults-extra-file.
        IO.File.WriteAllText(OptionFile, "[client]" & vbCrLf & "password=YOUR_DB_PASSWORD" & vbCrLf)

        ' Quote characters are removed from the server name so it cannot end the quoted -h
        ' argument early. The trailing redirect is carried out by cmd, relative to the working
        ' directory.
        CommandSQL = "mysqldump --defaults-extra-file=""" & OptionFile & """ -h""" & Replace(My.Settings.ServerName, """", "") & """ -uroot citrussldb lanlafen_settings lanlafen_branch_codes lanlafen_header lanlafen_individual lanlafen_inscontract lanlafen_negaevents lanlafen_footer lanlafen_loantypes lanlafen_loanplus > " & BackupFile

        SQLinfo = New ProcessStartInfo
        With SQLinfo
            .FileName = "cmd"
            .Arguments = "/c" & CommandSQL
            .UseShellExecute = True
            .CreateNoWindow = True
            .WindowStyle = ProcessWindowStyle.Hidden
            ' This directory resolves both the bare mysqldump name and the relative output file
            ' name, which places the backup inside the chosen folder.
            .WorkingDirectory = BackupFolder
        End With

        myProcess = New System.Diagnostics.Process
        myProcess.StartInfo = SQLinfo
        myProcess.Start()
        ' The window is kept painted while the dump runs; the buttons are disabled first so that
        ' no second run starts meanwhile.
        Do Until myProcess.WaitForExit(100)
            Application.DoEvents()
        Loop
        ' The exit code is read before Dispose, while the process object can still report it. With
        ' /c, cmd passes on the exit code of the command it ran.
        Dim DumpExitCode As Integer = myProcess.ExitCode
        myProcess.Dispose()
        ' The option file is removed after both success and failure, before the result is checked.
        IO.File.Delete(OptionFile)

        Application.DoEvents()
        ' On failure the buttons are enabled again, and BackupFileLabel keeps whatever it showed
        ' before.
        If DumpExitCode <> 0 Then
            MsgBox("Backup LANLAFEN Data failed!" & vbNewLine & "Exit code: " & DumpExitCode, MsgBoxStyle.Exclamation)
            Me.StatusLabel.Text = "Backup Failed!"
            Me.BackupLANLAFENButton.Enabled = True
            Me.CloseButton.Enabled = True
            Exit Sub
        End If
        MsgBox("Backup LANLAFEN Data completed successfully!", MsgBoxStyle.Information)
        Me.StatusLabel.Text = "Backup Done!"
        Me.BackupFileLabel.Text = "File Created:  " & BackupFile
        Me.BackupFileLabel.Visible = True


        Me.BackupLANLAFENButton.Enabled = True
        Me.CloseButton.Enabled = True

    End Sub

    Private Sub BackupLANLAFENDataDialog_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Dim CurrentFolder As String, TargetFolder As String
        Dim FileName As String

        ' The processing text is set only here. A run shows it by making the label visible and
        ' then replaces it with the outcome.
        Me.StatusLabel.Text = "Backup is now processing..."
        Me.StatusLabel.Visible = False
        Me.BackupFileLabel.Visible = False

        ' The tools are copied only when this folder is created, so later openings do not refresh
        ' them. Each copy overwrites any existing file and reports its own error without stopping
        ' the other copy.
        If My.Computer.FileSystem.DirectoryExists("C:\LANLAFEN_BACKUP") = False Then
            My.Computer.FileSystem.CreateDirectory("C:\LANLAFEN_BACKUP")

            ' The source files come from the process's current directory, which is not necessarily
            ' the folder the program runs from.
            CurrentFolder = System.Environment.CurrentDirectory
            TargetFolder = "C:\LANLAFEN_BACKUP"
            FileName = "MYSQL.EXE"
            Try
                System.IO.File.Copy(System.IO.Path.Combine(CurrentFolder, FileName),
                                    System.IO.Path.Combine(TargetFolder, FileName), True)
            Catch ex As Exception
                MsgBox("Error Copying Required File, MYSQL.EXE" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation)
            End Try

            FileName = "MYSQLDUMP.EXE"
            Try
                System.IO.File.Copy(System.IO.Path.Combine(CurrentFolder, FileName),
                                    System.IO.Path.Combine(TargetFolder, FileName), True)
            Catch ex As Exception
                MsgBox("Error Copying Required File, MYSQLDUMP.EXE" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If

        ' Shows the folder saved by the last run that passed the folder check.
        Me.BackupFolderTextBox.Text = My.Settings.BackupFolder

    End Sub
End Class
