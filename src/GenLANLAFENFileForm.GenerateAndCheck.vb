' Builds a pipe-delimited LANLAFEN text file from five tables filled from the database, and runs
' an external checker on it. Load fills the header, footer, individual, contract and
' negative-event tables. Generate writes them to c:\cic and puts the file name in a label. Run CIC
' Checker later reads that name back, passes it to the checker and finds the matching log under
' c:\cic\logs. Generation must therefore come before checking, and the refresh buttons reload
' single tables so that a later file uses the database's current rows.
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

    Private Sub GenLANLAFENFileForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every table the file is built from is loaded here. Until a refresh, generation uses
        ' these rows as loaded or as edited in the grids.
        Lanlafen_inscontractTableAdapter.Fill(DisplayInsContractsDataSet.lanlafen_inscontract)
        Lanlafen_negaeventsTableAdapter.Fill(DisplayNegaEventsDataSet.lanlafen_negaevents)
        Lanlafen_individualTableAdapter.Fill(DisplayIndividualDataSet.lanlafen_individual)
        Lanlafen_footerTableAdapter.Fill(Lanlafen_footerDataSet.lanlafen_footer)
        Lanlafen_headerTableAdapter.Fill(Lanlafen_headerDataSet.lanlafen_header)

    End Sub

    Private Sub GenLANLAFENFileForm_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        TabControl1.Focus()
    End Sub

    Private Sub Lanlafen_headerBindingSource1BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub TabPage4_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub GenerateTextFileButton_Click(sender As Object, e As EventArgs) Handles GenerateTextFileButton.Click
        ' WriteLANLAFENTextFile reads row 0 of both the header and the footer, so neither may be
        ' empty. The other tables may be empty and then add no lines.
        If Lanlafen_headerDataSet.lanlafen_header.Count = 0 Or Lanlafen_footerDataSet.lanlafen_footer.Count = 0 Then
            MsgBox("Please set up the Header and the Footer first!", MsgBoxStyle.Exclamation)
            Return
        End If

        ' The checker runs in c:\cic and is given the bare file name, and its log is named after
        ' it, so the file is written there and the label shows the name after its first 10
        ' characters ("Text File:").
        Dim textFile As String = WriteLANLAFENTextFile("c:\cic")
        ' The label is the only place the file name is kept, and RunCICCheckerButton_Click reads
        ' it back from here.
        LANLAFENTextFileLabel.Text = "Text File: " & textFile
        StatusLabel.Text = "Text File generated!"
        StatusLabel.Visible = True
        ' Lets the status label repaint at once.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Writes one record a line: the header (HD), the individuals, the contracts and the negative
    ''' events as the form's sets hold them, then the footer (FT) with the number of records
    ''' between the two. Returns the file name.
    ''' </summary>
    Friend Function WriteLANLAFENTextFile(ByVal folder As String) As String
        ' Only the first header and footer rows are used, and any further rows are ignored.
        Dim header As lanlafen_headerDataSet.lanlafen_headerRow = Lanlafen_headerDataSet.lanlafen_header(0)
        Dim footer As lanlafen_footerDataSet.lanlafen_footerRow = Lanlafen_footerDataSet.lanlafen_footer(0)
        Dim lines As New List(Of String)

        lines.Add(LANLAFENRecord(header))
        ' The order of this array fixes the body order: individuals, then contracts, then negative
        ' events, each in its table's row order.
        For Each table As DataTable In New DataTable() {DisplayIndividualDataSet.lanlafen_individual, DisplayInsContractsDataSet.lanlafen_inscontract, DisplayNegaEventsDataSet.lanlafen_negaevents}
            For Each row As DataRow In table.Rows
                lines.Add(LANLAFENRecord(row))
            Next
        Next

        ' The count leaves out only the header, because the footer is not in the list yet. For
        ' example, a header, 3 individuals, 2 contracts and no events give 6 lines and "5". The
        ' value is stored in the form's footer row itself, so LANLAFENRecord writes it.
        footer.Num_Records = CStr(lines.Count - 1)
        lines.Add(LANLAFENRecord(footer))

        Dim refDate As Date = Today
        ' Without a file reference date, today's date names the file.
        If Not header.IsFileReferenceDateNull Then refDate = header.FileReferenceDate
        ' For provider code "ABC " the name is "ABC_", then the eight-digit date, then ".txt".
        Dim fileName As String = Trim(header.ProviderCode) & "_" & Format(refDate, "yyyyMMdd") & ".txt"
        ' WriteAllLines replaces any existing file of that name.
        File.WriteAllLines(Path.Combine(folder, fileName), lines.ToArray())

        Return fileName
    End Function

    ''' <summary>
    ''' The record's own fields (capitalised names) and the val_ codes of its lookups, joined by
    ''' "|"; keys, lookup ids and the accounting system's link columns (lower case) stay out.
    ''' Dates are written ddMMyyyy.
    ''' </summary>
    Private Function LANLAFENRecord(ByVal row As DataRow) As String
        Dim fields As New List(Of String)
        For Each column As DataColumn In row.Table.Columns
            ' A column is kept if its name starts with "val_", or if it starts neither with a
            ' lower-case letter nor with two capitals, a digit and "id". For example, "Surname" is
            ' kept, while "id_individual" and "AB1id" are dropped. Fields follow the table's
            ' column order.
            If column.ColumnName.StartsWith("val_") Or Not System.Text.RegularExpressions.Regex.IsMatch(column.ColumnName, "^([a-z]|[A-Z]{2}[0-9]id)") Then
                ' A null becomes an empty field, so later fields keep their positions.
                If row.IsNull(column) Then
                    fields.Add("")
                ElseIf TypeOf row(column) Is Date Then
                    fields.Add(Format(row(column), "ddMMyyyy"))
                Else
                    fields.Add(Trim(row(column).ToString))
                End If
            End If
        Next
        Return String.Join("|", fields)
    End Function

    Private Sub RunCICCheckerButton_Click(sender As Object, e As EventArgs) Handles RunCICCheckerButton.Click
        ' Mid from character 11 starts at the space after "Text File:", and Trim removes it. An
        ' empty result means no file name has been set.
        Dim outputFile As String = Mid(LANLAFENTextFileLabel.Text, 11)
        outputFile = Trim(outputFile)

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
            ' With shell execute on, the hidden window style is what keeps the checker's window
            ' out of sight.
            .UseShellExecute = True
            .CreateNoWindow = True
            .WindowStyle = ProcessWindowStyle.Hidden
            .WorkingDirectory = "c:\cic"
        End With

        Dim proc As New Process
        proc.StartInfo = startInfo
        proc.Start()
        ' The UI thread blocks here until the checker exits, so its log is complete before it is
        ' read below.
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

        ' Index 5 is the sixth tab, counting from zero. The caret is then put at the end of the
        ' log text.
        TabControl1.SelectTab(5)
        CICCheckerResultTextBox.SelectionStart = CICCheckerResultTextBox.TextLength
        CICCheckerResultTextBox.SelectionLength = 0
        LogFileLabel.Text = outputFile

        Application.DoEvents()

    End Sub

    Private Sub RefreshFooterButton_Click(sender As Object, e As EventArgs) Handles RefreshFooterButton.Click
        ' Reloads the footer from the database so the next generated file uses it; the header and
        ' individual buttons below do the same for their tables.
        Me.Lanlafen_footerTableAdapter.Fill(Me.Lanlafen_footerDataSet.lanlafen_footer)
        Application.DoEvents()
    End Sub

    Private Sub RefreshHeaderButton_Click(sender As Object, e As EventArgs) Handles RefreshHeaderButton.Click
        Me.Lanlafen_headerTableAdapter.Fill(Me.Lanlafen_headerDataSet.lanlafen_header)
        Application.DoEvents()
    End Sub


    Private Sub Lanlafen_individualDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Lanlafen_individualDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_individualDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Lanlafen_individualDataGridView.DataError
        ' Setting Cancel keeps bad cell input from being committed, and handling the event takes
        ' the place of the grid's default error dialog.
        e.Cancel = True
    End Sub

    Private Sub RefreshIndividualButton_Click(sender As Object, e As EventArgs) Handles RefreshIndividualButton.Click
        Me.Lanlafen_individualTableAdapter.Fill(Me.DisplayIndividualDataSet.lanlafen_individual)
        Application.DoEvents()
    End Sub
End Class
