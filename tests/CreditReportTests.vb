''' <summary>
''' View > Credit Report: the client picked in ViewCreditReportForm is the one its report shows.
''' </summary>
Public Class CreditReportTests

    Private Function OpenForm() As SelroZo.ViewCreditReportForm
        TestDatabase.SignIn()
        Dim f As New SelroZo.ViewCreditReportForm()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Function ViewerText(ByVal f As SelroZo.ViewCreditReportForm) As String
        Return f.ReportViewer1.Controls(0).Text
    End Function

    <Fact>
    Public Sub GenerateReportShowsTheChosenIndividualAlone()
        ' Clears rows left by an earlier aborted run, then inserts two clients: ZtCreditA with
        ' every field the report is checked for, and ZtCreditB with most of them NULL. ZtCreditB's
        ' absence from the report then shows that the report is filtered to one client.
        TestDatabase.Execute("DELETE FROM lanlafen_individual WHERE LastName LIKE 'ZtCredit%'")
        TestDatabase.Execute("INSERT INTO lanlafen_individual (FirstName, LastName, DateOfBirth, Address1City, ID1Number, Contact1Value, EmpCompanyName) VALUES ('Ana', 'ZtCreditA', '1980-02-03', 'Zcity', 'ZID-77', 'zana@example.org', 'Zeta Farms'), ('Ben', 'ZtCreditB', NULL, 'Ycity', NULL, NULL, NULL)")
        ' The id is needed because the combo box is set by row position in the lookup table below,
        ' and the result is then checked against this key.
        Dim id = CInt(TestDatabase.Scalar("SELECT idindividual FROM lanlafen_individual WHERE LastName = 'ZtCreditA'"))
        ' Generate reads CreditReport.rdlc from Application.StartupPath, under the runner the runner's folder.
        Dim rdlc = IO.Path.Combine(Application.StartupPath, "CreditReport.rdlc")
        ' placed is True only when this test copied the file itself, so the Finally block deletes
        ' only its own copy and leaves an existing file alone.
        Dim placed = Not IO.File.Exists(rdlc)
        If placed Then IO.File.Copy(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(CreditReportTests).Assembly.Location), "CreditReport.rdlc"), rdlc)
        Dim f = OpenForm()
        Try
            Dim lookup = f.LANLAFENIndividualLookupDataSet.lanlafen_individual
            ' Finds the row of the inserted client in the form's own lookup table and selects that
            ' row's index. First throws if the lookup filled on load does not contain the new row.
            f.ComboBox1.SelectedIndex = lookup.Rows.IndexOf(lookup.First(Function(r) r.idindividual = id))
            f.GenerateReportButton.PerformClick()

            ' Exactly one row in the report data set shows that the filter is applied. Its key
            ' column is unsigned, hence the CUInt before comparing.
            Assert.Equal(1, f.LANLAFENIndividualDataSet.lanlafen_individual.Count)
            Assert.Equal(CUInt(id), f.LANLAFENIndividualDataSet.lanlafen_individual(0).idindividual1)
            Dim text = ViewerText(f)
            ' The date is expected in the current culture's short format, so 3 February 1980 is
            ' searched for as "2/3/1980" under en-US.
            For Each value In {"Ana", "ZtCreditA", "Zcity", "ZID-77", "zana@example.org", "Zeta Farms", New Date(1980, 2, 3).ToShortDateString()}
                Assert.Contains(value, text)
            Next
            Assert.DoesNotContain("ZtCreditB", text)
        Finally
            f.Close()
            If placed Then IO.File.Delete(rdlc)
            TestDatabase.Execute("DELETE FROM lanlafen_individual WHERE LastName LIKE 'ZtCredit%'")
        End Try
    End Sub

    <Fact>
    Public Sub GenerateReportWithNoClientChosenDoesNothing()
        Dim f = OpenForm()
        Try
            ' As Shown leaves it (under Mono a later focus change may select the first client again).
            f.ComboBox1.SelectedIndex = -1
            f.GenerateReportButton.PerformClick()
            ' With nothing selected, the click must leave both the report data set and the viewer
            ' text empty.
            Assert.Equal(0, f.LANLAFENIndividualDataSet.lanlafen_individual.Count)
            Assert.Equal("", ViewerText(f))
        Finally
            f.Close()
        End Try
    End Sub
End Class
