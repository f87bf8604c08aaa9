''' <summary>
''' Edit > NE - Negative Events and Tools > Generate LANLAFEN Text File, through the forms as
''' Main opens them, against the local MariaDB. Rows put in carry "ZTNE" and are removed again.
''' </summary>
Public Class NegativeEventsGenFileTests

    ''' <summary>
    ''' Removes only rows whose subject number starts with ZTNE, the prefix every row these tests
    ''' insert carries.
    ''' </summary>
    Private Sub CleanUp()
        TestDatabase.Execute("DELETE FROM lanlafen_negaevents WHERE ProviderSubjectNo LIKE 'ZTNE%'")
        TestDatabase.Execute("DELETE FROM lanlafen_individual WHERE ProviderSubjectNo LIKE 'ZTNE%'")
    End Sub

    ''' <summary>Opens the Generate form on a header, a footer, an individual and an event.</summary>
    Private Function OpenGenerateForm() As SelroZo.GenLANLAFENFileForm
        ' Clearing first removes rows left by an earlier run that stopped before its own cleanup.
        CleanUp()
        ' The header and footer updates have no WHERE clause, so they change every row of those
        ' tables. The callers wrap this in KeepingHeaderAndFooter, which writes the old values
        ' back afterwards.
        TestDatabase.Execute("UPDATE lanlafen_header SET ProviderCode = 'ZTNE', FileReferenceDate = '2024-01-31', Version = '1.0', SubmissionType = '1'")
        TestDatabase.Execute("UPDATE lanlafen_footer SET ProviderCode = 'ZTNE', FileReferenceDate = '2024-01-31'")
        ' The date of birth 1980-02-03 is expected in the file as 03021980, day, month and year
        ' with no separators.
        TestDatabase.Execute("INSERT INTO lanlafen_individual (RecordType, ProviderCode, ProviderSubjectNo, FirstName, DateOfBirth) VALUES ('ID', 'ZTNE', 'ZTNE-IND', 'Zed', '1980-02-03')")
        TestDatabase.Execute("INSERT INTO lanlafen_negaevents (RecordType, ProviderCode, ProviderSubjectNo, EventDetail) VALUES ('NE', 'ZTNE', 'ZTNE-NE', 'Returned cheque')")
        TestDatabase.SignIn()
        Dim f As New SelroZo.GenLANLAFENFileForm()
        ' Showing the form and pumping messages runs its load, which fills the display datasets
        ' the test counts later.
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub EventSavedThroughTheFormIsInTheTable()
        CleanUp()
        TestDatabase.SignIn()
        Dim f As New SelroZo.NegativeEventsForm()
        Try
            f.Show()
            Application.DoEvents()
            ' AddNew makes the pending row current in the binding source, and the test fills it
            ' through its DataRowView as typing in the grid would.
            f.BindingNavigatorAddNewItem.PerformClick()
            Dim row = CType(f.Lanlafen_negaeventsBindingSource.Current, DataRowView)
            row("ProviderSubjectNo") = "ZTNE-SAVED"
            row("EventDetail") = "Account written off"
            ' The user clicks into the new row's empty NE Reference Date cell, then on Set Provider Code.
            f.Lanlafen_negaeventsDataGridView.CurrentCell = f.Lanlafen_negaeventsDataGridView.Rows(f.Lanlafen_negaeventsBindingSource.Position).Cells(f.DataGridViewTextBoxColumn5.Index)
            ' Set Provider Code runs while the empty reference date cell is current, and the
            ' assertion below expects NegEvRefDate to be saved as NULL.
            f.SetProvCodeToolStripButton.PerformClick()
            ' Any message box that saving shows is answered OK, so the click returns.
            TestDatabase.Answering(AddressOf f.Lanlafen_negaeventsBindingNavigatorSaveItem.PerformClick)

            ' The test sets no RecordType. The row is found by its subject, its detail and its
            ' null date, and it must hold NE.
            Assert.Equal("NE", TestDatabase.Scalar("SELECT RecordType FROM lanlafen_negaevents WHERE ProviderSubjectNo = 'ZTNE-SAVED' AND EventDetail = 'Account written off' AND NegEvRefDate IS NULL"))
        Finally
            f.Close()
            CleanUp()
        End Try
    End Sub

    <Fact>
    Public Sub GeneratedFileHasHeaderOneLinePerRecordAndFooterCount()
        TestDatabase.KeepingHeaderAndFooter(Sub()
            Dim f = OpenGenerateForm()
            Try
                f.TabControl1.SelectedTab = f.TabPage4
                f.GenerateTextFileButton.PerformClick()
                ' The label starts with a ten-character caption, so Mid from position 11 gives the
                ' file name, which is then read from c:\cic.
                Dim lines = IO.File.ReadAllLines("c:\cic\" & Mid(f.LANLAFENTextFileLabel.Text, 11).Trim())
                ' The expected record count is taken from the three display datasets the form
                ' loaded, so rows already in the tables are counted too, not just the ones
                ' inserted here.
                Dim records = f.DisplayIndividualDataSet.lanlafen_individual.Count + f.DisplayInsContractsDataSet.lanlafen_inscontract.Count + f.DisplayNegaEventsDataSet.lanlafen_negaevents.Count

                ' The two extra lines are the header and the footer.
                Assert.Equal(records + 2, lines.Length)
                Assert.StartsWith("HD|", lines(0))
                ' Fields are separated by pipes, and empty fields between pipes belong to columns
                ' the test left unset.
                Assert.Contains(lines, Function(l) l.StartsWith("ID|ZTNE|||ZTNE-IND|Zed||||||03021980|"))
                Assert.Contains("NE|ZTNE|||ZTNE-NE|Returned cheque||||", lines)
                Assert.Equal("FT", lines(lines.Length - 1).Split("|"c)(0))
                ' The footer's last field holds the record count. For example, one individual, one
                ' event and no contracts give "2" and a four-line file.
                Assert.Equal(CStr(records), lines(lines.Length - 1).Split("|"c).Last())
            Finally
                f.Close()
                CleanUp()
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub CheckersLogForTheFileIsShown()
        TestDatabase.KeepingHeaderAndFooter(Sub()
            Dim f = OpenGenerateForm()
            Try
                f.TabControl1.SelectedTab = f.TabPage4
                f.GenerateTextFileButton.PerformClick()
                Dim name = Mid(f.LANLAFENTextFileLabel.Text, 11).Trim()
                ' Deleting any log with the same name means the later read sees only the log this
                ' run writes.
                IO.File.Delete("c:\cic\logs\" & name.Replace(".txt", ".log"))

                TestDatabase.Answering(AddressOf f.RunCICCheckerButton.PerformClick)

                Assert.Equal(name.Replace(".txt", ".log"), f.LogFileLabel.Text)
                ' After the checker runs, the tab control must be on its sixth page, index 5.
                Assert.Equal(5, f.TabControl1.SelectedIndex)
                Assert.Contains("File: " & name, f.CICCheckerResultTextBox.Text)
                ' The text box must show the whole log file, unchanged.
                Assert.Equal(IO.File.ReadAllText("c:\cic\logs\" & f.LogFileLabel.Text), f.CICCheckerResultTextBox.Text)
            Finally
                f.Close()
                CleanUp()
            End Try
        End Sub)
    End Sub
End Class
