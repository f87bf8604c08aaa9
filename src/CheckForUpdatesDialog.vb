Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Diagnostics
Imports System
Imports System.Text

Public Class CheckForUpdatesDialog

    ''' <summary>
    ''' Starts as the remote INI that describes the latest release. RunWorkerCompleted later points
    ''' it at the installer named in that INI, so the same worker code downloads both files.
    ''' </summary>
    Private lsFTPFile As String = "ftp://YOUR_FTP_USER@ftp.solmelin.example/welneto_lanlafen_dm_latest_installer.ini"
    Private lsFTPUser As String = "YOUR_FTP_USER"
    Private lsFTPPwd As String = "YOUR_FTP_PASSWORD"
    ''' <summary>
    ''' Local target for whatever lsFTPFile names. It initially matches the INI path that
    ''' RunWorkerCompleted reads back with GetPrivateProfileString.
    ''' </summary>
    Private OutputFilePath As String = "C:\SOLMELINAPPS\welneto_lanlafen_dm_latest_installer.ini"

    ''' <summary>
    ''' Tells RunWorkerCompleted which phase just ended. False means the INI was fetched; True means
    ''' the installer was fetched and should be launched.
    ''' </summary>
    Private lbDownloadingInstaller As Boolean = False

    ''' <summary>
    ''' Closes the dialog with an OK result. No Handles clause is attached in this code, so it runs
    ''' only if wired up elsewhere.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the dialog with a Cancel result. Like the OK handler, it has no Handles clause here.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub CheckForUpdatesDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub

    ''' <summary>
    ''' Also called directly from the Shown handler and from RunWorkerCompleted, so every download,
    ''' INI or installer, goes through this one worker start.
    ''' </summary>
    Private Sub CheckforUpdatesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckforUpdatesButton.Click
        bWorker.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs two FTP requests against the current lsFTPFile: a size query, then the download itself.
    ''' Setting e.Cancel makes RunWorkerCompleted see Cancelled and close the dialog without going
    ''' on.
    ''' </summary>
    Private Sub bWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bWorker.DoWork
        Dim ByteReads As Integer
        Dim TotalLength As Integer
        Dim bFile(1023) As Byte
        Dim fs As Stream
        Dim TotalRead As Integer
        Dim reader As Stream = Nothing

        Try
            'Get size of file
            Dim ftpRequest0 As FtpWebRequest = DirectCast(WebRequest.Create(lsFTPFile), FtpWebRequest)
            ftpRequest0.Credentials = New NetworkCredential(lsFTPUser, lsFTPPwd)
            ftpRequest0.Method = WebRequestMethods.Ftp.GetFileSize
            Using ftpResponse0 As WebResponse = ftpRequest0.GetResponse()
                ' CInt throws an overflow for a size above the Integer range. The Catch below then
                ' shows that message and cancels.
                TotalLength = CInt(ftpResponse0.ContentLength())
            End Using
        Catch ex As Exception
            If InStr(ex.Message, "The remote name could not be resolved") > 0 Then
                MsgBox("No internet connection.  Please connect then try again!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            Else
                MessageBox.Show(ex.Message)
            End If
            e.Cancel = True
            Exit Sub
        End Try

        ' A zero-length remote file is treated as having nothing to offer, so no download is
        ' attempted.
        If TotalLength = 0 Then
            MsgBox("No Updates available!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            e.Cancel = True

            Exit Sub
        End If

        Try
            Dim ftpRequest As FtpWebRequest = DirectCast(WebRequest.Create(lsFTPFile), FtpWebRequest)
            ftpRequest.Credentials = New NetworkCredential(lsFTPUser, lsFTPPwd)
            ftpRequest.Method = WebRequestMethods.Ftp.DownloadFile

            ' Get the ftp file stream.
            reader = ftpRequest.GetResponse().GetResponseStream()

            ' Setting up a file streamer to use while also storing the file b-by-b 
            fs = File.Create(OutputFilePath)

            ' Seeds the loop condition so the first Read happens. Read returns 0 at end of stream,
            ' which ends the loop.
            ByteReads = 1

            While ByteReads >= 1
                ' 1 KB of raw file data copied before restarting the loop 

                ByteReads = reader.Read(bFile, 0, 1024)

                'Writing the b's that were read to file using the stream 

                If ByteReads > 0 Then

                    fs.Write(bFile, 0, ByteReads)
                    TotalRead += ByteReads
                    If TotalLength > 0 Then
                        ' Percent of the reported size received so far. For example, 512 of 2048
                        ' bytes gives 25.
                        Dim perc As Integer = CInt((TotalRead / TotalLength) * 100)
                        bWorker.ReportProgress(perc)
                    End If

                End If

            End While
            fs.Close()
            reader.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            e.Cancel = True
        Finally
            ' Closes the streams when an exception skipped the closes inside the Try. Closing an
            ' already closed stream again does not throw.
            If fs IsNot Nothing Then fs.Close()
            If reader IsNot Nothing Then reader.Close()
        End Try
    End Sub

    Private Sub bWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bWorker.ProgressChanged
        Me.pBar.Value = e.ProgressPercentage
        Me.PercLabel.Text = e.ProgressPercentage.ToString + "%"
    End Sub

    ''' <summary>
    ''' Continues the update chain after each worker run. It closes on cancel or error, launches the
    ''' installer after the second phase, and otherwise reads the INI and starts the installer
    ''' download.
    ''' </summary>
    Private Sub bWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bWorker.RunWorkerCompleted

        Dim liResult As Integer
        If e.Cancelled OrElse e.Error IsNot Nothing Then
            If e.Error IsNot Nothing Then MessageBox.Show(e.Error.Message)
            Me.Close()
            Exit Sub
        End If

        If lbDownloadingInstaller Then

            StatusLabel.Text = "Installing updates now..."
            ' Steps the bar by the remaining gap to 100. For example, at 73 the step is 27.
            Me.pBar.Step = 100 - Me.pBar.Value
            Me.pBar.PerformStep()
            Application.DoEvents()
            Process.Start(OutputFilePath) ' Launch the install file.
            End
            Exit Sub
        End If

        Me.pBar.Value = 0
        Application.DoEvents()

        Dim lsLatestVersion As String = ""
        Dim lsLatestInstaller As String = ""
        Dim bb As New System.Text.StringBuilder(500)

        liResult = GetPrivateProfileString("PROGRAM_UPDATE", "VERSION", "", bb, bb.Capacity, "C:\SOLMELINAPPS\welneto_lanlafen_dm_latest_installer.ini")

        lsLatestVersion = bb.ToString()
        lsLatestVersion = Trim(lsLatestVersion)

        ' Val reads only the leading numeric part, so "2.1" beats "2.0", but "1.10" (1.1) counts
        ' as older than "1.9". An empty VERSION gives 0, which reports no updates.
        If Val(lsLatestVersion) <= Val(gsAppVersion) Then
            MsgBox("No updates available yet!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
            Me.Close()
            Exit Sub
        End If

        bb = New System.Text.StringBuilder(500)

        liResult = GetPrivateProfileString("PROGRAM_UPDATE", "INSTALLER", "", bb, bb.Capacity, "C:\SOLMELINAPPS\welneto_lanlafen_dm_latest_installer.ini")

        lsLatestInstaller = bb.ToString()
        lsLatestInstaller = Trim(lsLatestInstaller)

        ' Rejects installer names that would resolve outside C:\SOLMELINAPPS\, such as "..\x.exe"
        ' or a rooted path. The name is later appended to both the FTP URL and the local path.
        If Not IsInsideFolder("C:\SOLMELINAPPS\", lsLatestInstaller) Then
            MsgBox("No updates available yet!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
            Me.Close()
            Exit Sub
        End If

        StatusLabel.Text = "Downloading updates, please wait..."
        FileLabel.Text = "File:  " + lsLatestInstaller
        FileLabel.Visible = True
        Application.DoEvents()

        lsFTPFile = "ftp://YOUR_FTP_USER@ftp.solmelin.example/"
        lsFTPFile = lsFTPFile + lsLatestInstaller
        OutputFilePath = "C:\SOLMELINAPPS\" + lsLatestInstaller

        lbDownloadingInstaller = True
        Application.DoEvents()
        ' Restarts the same BackgroundWorker from its own completion event, now with the installer
        ' URL and path, and the flag set so the next completion launches it.
        CheckforUpdatesButton_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Returns True only when fileName resolves to something strictly below baseFolder. Any
    ''' exception from path handling, such as invalid characters, returns False.
    ''' </summary>
    Private Function IsInsideFolder(ByVal baseFolder As String, ByVal fileName As String) As Boolean
        Try
            ' Mono turns backslashes into slashes only in a rooted path, as lsFull is below, so the
            ' base is rooted first and then made full the same way.
            Dim lsBase As String = Path.GetFullPath(Path.GetFullPath(baseFolder))
            ' The trailing separator stops a sibling like C:\SOLMELINAPPSX\a.exe from passing the
            ' prefix test.
            If Not lsBase.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
                lsBase = lsBase + Path.DirectorySeparatorChar
            End If
            Dim lsFull As String = Path.GetFullPath(Path.Combine(lsBase, fileName))
            ' The length test rejects names that resolve to the base folder itself, such as "" or
            ' ".". The case-insensitive prefix test matches Windows path comparison.
            Return lsFull.Length > lsBase.Length AndAlso lsFull.StartsWith(lsBase, StringComparison.OrdinalIgnoreCase)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Starts the check automatically once the form is visible. DoEvents lets the form finish
    ''' painting first.
    ''' </summary>
    Private Sub CheckForUpdatesDialog_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Application.DoEvents()
        CheckforUpdatesButton_Click(sender, e)
    End Sub
End Class
