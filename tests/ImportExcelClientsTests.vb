''' <summary>
''' File > Import Excel Clients: a workbook's clients land in lanlafen_xlclients, then in
''' lanlafen_individual.
''' </summary>
Public Class ImportExcelClientsTests

    ''' <summary>
    ''' The workbook is found in a data folder beside the test assembly, so the path does not depend
    ''' on the working directory.
    ''' </summary>
    Private Shared ReadOnly Workbook As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ImportExcelClientsTests).Assembly.Location), "data", "clients.xlsx")

    <Fact>
    Public Sub WorkbookClientsLandInHoldingTableThenSelectedOnesInIndividuals()
        ' ImportWorkbook overwrites lanlafen_header, so it runs inside
        ' TestDatabase.KeepingHeaderAndFooter and is not called directly.
        TestDatabase.KeepingHeaderAndFooter(AddressOf ImportWorkbook)
    End Sub

    Private Sub ImportWorkbook()
        TestDatabase.Execute("UPDATE lanlafen_header SET ProviderCode = 'XLPC0001', FileReferenceDate = '2026-11-30'")
        ' Removing 'XL-%' subjects first lets the counts below start from zero.
        TestDatabase.Execute("DELETE FROM lanlafen_individual WHERE ProviderSubjectNo LIKE 'XL-%'")
        Dim f As New SelroZo.ImportExcelClientsForm()
        Try
            f.Show()
            f.ReadWorkbook(Workbook)
            ' The workbook holds three clients, and the 'XL-%' filter counts only those.
            Assert.Equal(3L, TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_xlclients WHERE ClientCode LIKE 'XL-%'"))
            Assert.Equal("Cruz", TestDatabase.Scalar("SELECT LastName FROM lanlafen_xlclients WHERE ClientCode = 'XL-0002'"))

            f.Lanlafen_xlclientsDataGridView.ClearSelection()
            ' Only the second grid row is selected, and the following checks expect that row to be
            ' XL-0002.
            f.Lanlafen_xlclientsDataGridView.Rows(1).Selected = True
            TestDatabase.Answering(Sub() f.ImportClients(True))
            Assert.Equal(1L, TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_individual WHERE ProviderSubjectNo LIKE 'XL-%'"))
            Assert.Equal("Davao City", TestDatabase.Scalar("SELECT Address1City FROM lanlafen_individual WHERE ProviderSubjectNo = 'XL-0002' AND RecordType = 'ID'"))

            ' The False call imports all three workbook clients. The total of 4 is the 1 imported
            ' before plus 3, so the earlier client is added again as a second row.
            TestDatabase.Answering(Sub() f.ImportClients(False))
            Assert.Equal(4L, TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_individual WHERE ProviderSubjectNo LIKE 'XL-%'"))
        Finally
            f.Close()
            TestDatabase.Execute("DELETE FROM lanlafen_individual WHERE ProviderSubjectNo LIKE 'XL-%'")
            TestDatabase.Execute("DELETE FROM lanlafen_xlclients WHERE ClientCode LIKE 'XL-%'")
        End Try
    End Sub
End Class
