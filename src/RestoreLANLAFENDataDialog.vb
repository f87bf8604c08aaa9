''' <summary>
''' A dialog that restores a MySQL database by streaming a chosen .bak file into the mysql.exe that
''' sits in the backup folder. Each time the form is shown it reloads that folder from settings,
''' clears the inputs and fills the user lookup with admin rows. The restore handler checks the
''' admin password and that both files exist, disables the buttons and runs mysql with redirected
''' input. It waits while pumping UI events, re-enables the buttons in a Finally block and reports
''' the result from the process exit code.
''' </summary>
Public Class RestoreLANLAFENDataDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' These OK and Cancel handlers set DialogResult before closing, so a caller using
        ' ShowDialog sees which button was pressed.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub RestoreLANLAFENDataDialog_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub BrowseButton_Click(sender As System.Object, e As System.EventArgs) Handles BrowseButton.Click
        ' The chosen path lands in BackupFileTextBox, which the restore handler trims and checks
        ' for existence.
        OpenFileDialog.InitialDirectory = BackupFolderTextBox.Text
        OpenFileDialog.Filter = "Backup Files (*.bak)|*.bak"
        If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            BackupFileTextBox.Text = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub CloseButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub RestoreLANLAFENButton_Click(sender As System.Object, e As System.EventArgs) Handles RestoreLANLAFENButton.Click

        Dim sourceFilePath, mySqlFolder, mySqlFileName, cmdStr, optionFilePath As String
        Dim drSelected As UserLookupDataSet.usersRow
        Dim bProc As Process
        Dim bProcStartInfo As ProcessStartInfo
        Dim exitCode As Integer

        If AdminPwdTextBox.Text.Trim = "" Then
            MsgBox("Please enter Admin Password!", MsgBoxStyle.Exclamation)
            AdminPwdTextBox.Focus()
            Exit Sub
        End If

        'check password
        drSelected = CType(DirectCast(UserLookupBindingSource.Current, DataRowView).Row, UserLookupDataSet.usersRow)


        ' Only the empty check trims; this comparison uses the raw text against the current row of
        ' the lookup, so surrounding spaces make a correct password fail.
        If AdminPwdTextBox.Text <> drSelected.password Then
            MsgBox("Incorrect Admin Password!", MsgBoxStyle.Exclamation)
            AdminPwdTextBox.Focus()
            Exit Sub
        End If

        If My.Computer.FileSystem.FileExists(BackupFileTextBox.Text.Trim) = False Then
            MsgBox("File Not Found!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        'check if mysql.exe is avail in the Backup Folder
        mySqlFolder = BackupFolderTextBox.Text.Trim
        mySqlFileName = "mysql.exe"
        ' mysql.exe must sit directly in the backup folder, which also becomes the process working
        ' directory.
        If My.Computer.FileSystem.FileExists(mySqlFolder & "\" & mySqlFileName) = False Then
            MsgBox("File mysql.exe Not Found!" & vbCrLf & _
                   "Restore process aborted.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Disabling these before the process starts prevents a second restore or closing mid-run;
        ' the Finally block turns them back on even if starting or piping throws.
        RestoreLANLAFENButton.Enabled = False
        CloseButton.Enabled = False
        StatusLabel.Visible = True

        sourceFilePath = BackupFileTextBox.Text.Trim
        ' The password reaches mysql in an option file in this user's temp folder, so it is on no
        ' command line that other processes can read.
        optionFilePath = IO.Path.GetTempFileName()
        IO.File.WriteAllText(optionFilePath, "[client]" & vbCrLf & "password=YOUR_DB_PASSWORD" & vbCrLf)
        ' Host comes from settings, the user is root and the target database is citrussldb; the
        ' SQL itself arrives on standard input, not as an argument.
        cmdStr = "--defaults-extra-file=""" & optionFilePath & """ -h" & My.Settings.ServerName & " -uroot citrussldb"

        bProcStartInfo = New ProcessStartInfo
        With bProcStartInfo
            .FileName = mySqlFolder & "\" & mySqlFileName
            .Arguments = cmdStr
            ' UseShellExecute must be False for RedirectStandardInput to work.
            .UseShellExecute = False
            .RedirectStandardInput = True
            .CreateNoWindow = True
            .WindowStyle = ProcessWindowStyle.Hidden
            .WorkingDirectory = mySqlFolder
        End With


        bProc = New Process
        Try
            bProc.StartInfo = bProcStartInfo
            bProc.Start()
            Using sourceStream As New IO.FileStream(sourceFilePath, IO.FileMode.Open, IO.FileAccess.Read)
                ' Copying to BaseStream passes the file's bytes unchanged, bypassing the text
                ' writer's encoding.
                sourceStream.CopyTo(bProc.StandardInput.BaseStream)
            End Using
            ' Closing stdin signals end of input; without it mysql would keep waiting and the loop
            ' below would never end.
            bProc.StandardInput.Close()
            ' Polling every 100 ms with DoEvents keeps the form painting the status label during a
            ' long restore.
            Do Until bProc.WaitForExit(100)
                Application.DoEvents()
            Loop
            exitCode = bProc.ExitCode
        Finally
            bProc.Dispose()
            IO.File.Delete(optionFilePath)
            RestoreLANLAFENButton.Enabled = True
            CloseButton.Enabled = True
        End Try

        Application.DoEvents()

        ' On failure the status label is hidden; on success it stays visible showing "Restore
        ' Done!".
        If exitCode <> 0 Then
            StatusLabel.Visible = False
            MsgBox("Restore LANLAFEN Data failed!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        MsgBox("Restore LANLAFEN Data completed successfully!", MsgBoxStyle.Information)

        StatusLabel.Text = "Restore Done!"
        RestoreLANLAFENButton.Enabled = True
        CloseButton.Enabled = True
        AdminPwdTextBox.Text = ""

    End Sub

    Private Sub RestoreLANLAFENDataDialog_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        BackupFolderTextBox.Text = My.Settings.BackupFolder
        BackupFileTextBox.Text = ""
        AdminPwdTextBox.Text = ""
        StatusLabel.Text = "Restore is now processing..."
        StatusLabel.Visible = False
        UsersTableAdapter.Fill(UserLookupDataSet.users, "admin")
    End Sub

End Class
