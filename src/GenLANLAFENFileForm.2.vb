Imports MySql.Data.MySqlClient
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel
Imports System.IO
Imports System.Diagnostics
Partial Public Class GenLANLAFENFileForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents DisplayInsContractsDataSet As SelroZo.DisplayInsContractsDataSet
    Friend WithEvents Lanlafen_inscontractTableAdapter As SelroZo.DisplayInsContractsDataSetTableAdapters.lanlafen_inscontractTableAdapter

    Private Sub Lanlafen_headerBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub GenLANLAFENFileForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Lanlafen_inscontractTableAdapter.Fill(DisplayInsContractsDataSet.lanlafen_inscontract)
        Lanlafen_negaeventsTableAdapter.Fill(DisplayNegaEventsDataSet.lanlafen_negaevents)
        Lanlafen_individualTableAdapter.Fill(DisplayIndividualDataSet.lanlafen_individual)
        Lanlafen_footerTableAdapter.Fill(Lanlafen_footerDataSet.lanlafen_footer)
        Lanlafen_headerTableAdapter.Fill(Lanlafen_headerDataSet.lanlafen_header)

    End Sub

    Private Sub GenLANLAFENFileForm_Shown(sender As Object, e As EventArgs)
        TabControl1.Focus()
    End Sub

    Private Sub Lanlafen_headerBindingSource1BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub TabPage4_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub RunCICCheckerButton_Click(sender As Object, e As EventArgs) Handles RunCICCheckerButton.Click
        ' Skips the first 10 characters of the label text and keeps everything from the 11th
        ' onward, so the file path must start at that position.
        Dim outputFile As String = Mid(LANLAFENTextFileLabel.Text, 11)
        outputFile = Trim(outputFile)

        ' An empty path after trimming means no text file has been generated yet, so the checker
        ' is not started.
        If outputFile = "" Then
            MsgBox("Please generate a Text File first!", MsgBoxStyle.Exclamation)
            Return
        End If

        StatusLabel.Text = "Running CIC Checker..."

        StatusLabel.Visible = True
        'reference to: http://windowsitpro.com/vbscript/hide-command-window-output
        Dim CICCheckerArguments As String = """" + outputFile + """"

        Dim startInfo As New ProcessStartInfo
        With startInfo
            .FileName = "c:\cic\cic_checker.exe" 'The file to execute
            .Arguments = CICCheckerArguments 'The file to check
            ' With UseShellExecute True, WindowStyle Hidden is what hides the console;
            ' CreateNoWindow only applies when UseShellExecute is False.
            .UseShellExecute = True
            .CreateNoWindow = True
            .WindowStyle = ProcessWindowStyle.Hidden
            .WorkingDirectory = "c:\cic"
        End With

        Dim proc As New Process
        proc.StartInfo = startInfo
        proc.Start()
        ' Blocks the UI thread until the checker exits, so the log is read only after the checker
        ' has finished.
        proc.WaitForExit()
        proc.Dispose()
        StatusLabel.Text = "CIC Checker Done!"

        MsgBox("CIC CHECKER Completed Successfully!", vbInformation)

        StatusLabel.Visible = False

        ' Cuts the name just before ".txt"; for example "lanlafen.txt" becomes "lanlafen", then
        ' "lanlafen.log", read from "c:\cic\logs\lanlafen.log".
        outputFile = Mid(outputFile, 1, InStr(outputFile, ".txt") - 1)

        outputFile += ".log"

        Dim logFile As String = "c:\cic\logs\" + outputFile
        CICCheckerResultTextBox.Text = My.Computer.FileSystem.ReadAllText(logFile)

        ' SelectTab takes a zero-based index, so 5 opens the sixth page.
        TabControl1.SelectTab(5)
        ' Puts the caret at the end of the log text with nothing selected.
        CICCheckerResultTextBox.SelectionStart = CICCheckerResultTextBox.TextLength
        CICCheckerResultTextBox.SelectionLength = 0
        LogFileLabel.Text = outputFile

        Application.DoEvents()

    End Sub

    Private Sub RefreshFooterButton_Click(sender As Object, e As EventArgs) Handles RefreshFooterButton.Click
        Me.Lanlafen_footerTableAdapter.Fill(Me.Lanlafen_footerDataSet.lanlafen_footer)
        ' Processes pending window messages so the refreshed grid repaints before the handler
        ' returns.
        Application.DoEvents()
    End Sub

    Private Sub RefreshHeaderButton_Click(sender As Object, e As EventArgs) Handles RefreshHeaderButton.Click
        Me.Lanlafen_headerTableAdapter.Fill(Me.Lanlafen_headerDataSet.lanlafen_header)
        Application.DoEvents()
    End Sub


    Private Sub Lanlafen_individualDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Lanlafen_individualDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_individualDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Lanlafen_individualDataGridView.DataError
        ' Cancels the grid's default error dialog when a cell value cannot be shown or converted.
        e.Cancel = True
    End Sub

    Private Sub RefreshIndividualButton_Click(sender As Object, e As EventArgs) Handles RefreshIndividualButton.Click
        Me.Lanlafen_individualTableAdapter.Fill(Me.DisplayIndividualDataSet.lanlafen_individual)
        Application.DoEvents()
    End Sub
End Class
