''' <summary>
''' Edit > Header and Edit > Footer (a record saved with the provider code from the settings) and the
''' CN, CC, NE and SL lookup grids (a row saved and read back), each through the form's own handlers.
''' </summary>
Public Class CNCCNESLHeaderFooterTests

    ''' <summary>
    ''' The provider code written into the settings for the header and footer tests; their
    ''' assertions find the saved row by it.
    ''' </summary>
    Private Const TestCode As String = "ZTPC0001"

    ''' <summary>
    ''' Signs in before the form is built, then shows it and handles pending messages once, so the
    ''' form is up before the test uses its controls.
    ''' </summary>
    Private Function Open(Of T As {Form, New})() As T
        TestDatabase.SignIn()
        Dim f As New T()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Sets the provider code in the settings for the test, and puts the old one back, and
    ''' the header and footer rows' values.</summary>
    Private Sub WithProviderCode(ByVal body As Action)
        ' The old value is read first so that Finally can write it back even when the body fails;
        ' with no PROVIDERCODE row both UPDATEs touch nothing.
        Dim old = TestDatabase.Scalar("SELECT lanlafen_set_value FROM lanlafen_settings WHERE lanlafen_set_key = 'PROVIDERCODE'")
        TestDatabase.Execute("UPDATE lanlafen_settings SET lanlafen_set_value = @v WHERE lanlafen_set_key = 'PROVIDERCODE'", "@v", TestCode)
        Try
            TestDatabase.KeepingHeaderAndFooter(body)
        Finally
            TestDatabase.Execute("UPDATE lanlafen_settings SET lanlafen_set_value = @v WHERE lanlafen_set_key = 'PROVIDERCODE'", "@v", old)
        End Try
    End Sub

    <Fact>
    Public Sub HeaderIsSavedWithTheProviderCodeFromSettings()
        WithProviderCode(Sub()
                             Using f = Open(Of SelroZo.LANLAFENHeaderForm)()
                                 f.VersionTextBox.Text = "1.0"
                                 f.SubmissionTypeComboBox.SelectedIndex = 0
                                 f.GetProviderCodeButton.PerformClick()
                                 Assert.Equal(TestCode, f.ProviderCodeTextBox.Text)
                                 ' Answering clicks Save while answering the message boxes it
                                 ' raises and returns how many there were; a good header save
                                 ' gives exactly one.
                                 Assert.Equal(1, TestDatabase.Answering(AddressOf f.Lanlafen_headerBindingNavigatorSaveItem.PerformClick))
                             End Using
                             ' CONCAT_WS joins the columns with '|', so record type HD, version
                             ' 1.0 and submission type 0 are compared as one string.
                             Assert.Equal("HD|1.0|0", TestDatabase.Scalar("SELECT CONCAT_WS('|', RecordType, Version, SubmissionType) FROM lanlafen_header WHERE ProviderCode = @v", "@v", TestCode))
                         End Sub)
    End Sub

    ' With no settings row, Get Provider Code leaves the code as it is in both forms.
    <Fact>
    Public Sub GetProviderCodeWithNoSettingsRowLeavesTheCode()
        ' The settings rows are copied aside and the table emptied, so Get Provider Code finds
        ' nothing; Finally copies them back and drops the copy.
        TestDatabase.Execute("CREATE TABLE ztsettingskept AS SELECT * FROM lanlafen_settings")
        TestDatabase.Execute("DELETE FROM lanlafen_settings")
        Try
            ' The loop holds both forms as plain Form, so their controls are found by name below;
            ' Using disposes each form after its check.
            For Each f As Form In {New SelroZo.LANLAFENHeaderForm(), New SelroZo.LANLAFENFooterForm()}
                Using f
                    TestDatabase.SignIn()
                    f.Show()
                    Application.DoEvents()
                    ' Find with True searches nested containers too; the first match is taken.
                    Dim code = CType(f.Controls.Find("ProviderCodeTextBox", True)(0), TextBox)
                    ' A code typed before the click must still be there after it, which is what an
                    ' empty settings table should leave.
                    code.Text = TestCode
                    CType(f.Controls.Find("GetProviderCodeButton", True)(0), Button).PerformClick()
                    Assert.Equal(TestCode, code.Text)
                End Using
            Next
        Finally
            TestDatabase.Execute("INSERT INTO lanlafen_settings SELECT * FROM ztsettingskept")
            TestDatabase.Execute("DROP TABLE ztsettingskept")
        End Try
    End Sub

    <Fact>
    Public Sub FooterIsSavedWithTheProviderCodeFromSettings()
        WithProviderCode(Sub()
                             Using f = Open(Of SelroZo.LANLAFENFooterForm)()
                                 f.Num_RecordsTextBox.Text = "25"
                                 f.GetProviderCodeButton.PerformClick()
                                 ' The dialog count is not checked here; only the footer row left
                                 ' in the table is.
                                 TestDatabase.Answering(AddressOf f.Lanlafen_footerBindingNavigatorSaveItem.PerformClick)
                             End Using
                             ' Expect FT|25: the record type and the typed record count joined by
                             ' '|'.
                             Assert.Equal("FT|25", TestDatabase.Scalar("SELECT CONCAT_WS('|', RecordType, Num_Records) FROM lanlafen_footer WHERE ProviderCode = @v", "@v", TestCode))
                         End Sub)
    End Sub

    <Fact>
    Public Sub FooterRecordCountMustBeANumberAndIsCutToAWholeOne()
        WithProviderCode(Sub()
                             Using f = Open(Of SelroZo.LANLAFENFooterForm)()
                                 f.GetProviderCodeButton.PerformClick()
                                 f.Num_RecordsTextBox.Text = "abc"
                                 ' "Not a valid value!", then "Please enter a Numeric Value!", and no save.
                                 Assert.Equal(2, TestDatabase.Answering(AddressOf f.Lanlafen_footerBindingNavigatorSaveItem.PerformClick))
                                 ' No row with the test code means the bad value stopped the save.
                                 Assert.Equal(0L, CLng(TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_footer WHERE ProviderCode = @v", "@v", TestCode)))
                                 ' 7.9 is accepted but read back as 7 below, so the fraction is
                                 ' dropped, not rounded up to 8.
                                 f.Num_RecordsTextBox.Text = "7.9"
                                 TestDatabase.Answering(AddressOf f.Lanlafen_footerBindingNavigatorSaveItem.PerformClick)
                             End Using
                             ' Checked after Using has closed the form, so the row must be in the
                             ' table and not only in the form's DataSet.
                             Assert.Equal("7", TestDatabase.Scalar("SELECT Num_Records FROM lanlafen_footer WHERE ProviderCode = @v", "@v", TestCode))
                         End Sub)
    End Sub

    ''' <summary>Adds a row to the grid's table, clicks into the grid's new-row line (under Mono the
    ''' grid lists no rows that Fill loads), saves with the form's Save button and
    ''' returns the row as the form's reload read it back. Every row saved here is removed.</summary>
    Private Function SaveRow(ByVal f As Form, ByVal grid As DataGridView, ByVal save As ToolStripItem, ByVal value As String) As DataRow()
        ' The grid's BindingSource names the DataSet and member that give the bound table; column
        ' 0 is taken as the id, column 1 as the value and column 2 as the description.
        Dim bs = CType(grid.DataSource, BindingSource)
        Dim table = CType(bs.DataSource, DataSet).Tables(bs.DataMember)
        Dim id = table.Columns(0).ColumnName
        ' Highest id before the test, or 0 on an empty table; if it is 41, Finally deletes only
        ' ids from 42 up, whatever the save did.
        Dim lastId = TestDatabase.Scalar("SELECT COALESCE(MAX(" & id & "), 0) FROM " & table.TableName)
        Try
            ' Nothing leaves the id to the database; the marker description is what the Select
            ' below looks for.
            table.Rows.Add(Nothing, value, "zt test row")
            ' Rows.Count - 1 is the grid's new-row line; its value cell is made current before
            ' saving.
            grid.CurrentCell = grid(1, grid.Rows.Count - 1)
            TestDatabase.Answering(AddressOf save.PerformClick)
            ' Select returns every row with the marker, so the callers' Assert.Single fails on a
            ' duplicate as well as on a lost row.
            Return table.Select(table.Columns(2).ColumnName & " = 'zt test row'")
        Finally
            TestDatabase.Execute("DELETE FROM " & table.TableName & " WHERE " & id & " > @last", "@last", lastId)
            ' The callers open the form without Using, so it is closed here, after the cleanup
            ' DELETE.
            f.Close()
        End Try
    End Function

    <Fact>
    Public Sub CNContractTypeRowIsSavedAndReadBack()
        Dim f = Open(Of SelroZo.CNContractTypeSetupForm)()
        Dim rows = SaveRow(f, f.Lanlafen_cn_contracttypeDataGridView, f.Lanlafen_cn_contracttypeBindingNavigatorSaveItem, "Z9")
        Assert.Equal("Z9", Assert.Single(rows)("val_cncontype"))
        ' A positive id shows the key was assigned by the database and read back into the table.
        Assert.True(CLng(rows(0)("idcncontype")) > 0)
    End Sub

    <Fact>
    Public Sub CCContractTypeRowIsSavedAndReadBack()
        Dim f = Open(Of SelroZo.CCContractTypeSetupForm)()
        Dim rows = SaveRow(f, f.Lanlafen_cc_contracttypeDataGridView, f.Lanlafen_cc_contracttypeBindingNavigatorSaveItem, "Z9")
        Assert.Equal("Z9", Assert.Single(rows)("val_cccontracttype"))
    End Sub

    <Fact>
    Public Sub NESubjectInfoTypeRowIsSavedAndReadBack()
        Dim f = Open(Of SelroZo.NESubInfoTypeSetupForm)()
        Dim rows = SaveRow(f, f.Lanlafen_ne_subjectinfotypeDataGridView, f.Lanlafen_ne_subjectinfotypeBindingNavigatorSaveItem, "Z")
        Assert.Equal("Z", Assert.Single(rows)("val_subjectinfotype"))
    End Sub

    <Fact>
    Public Sub SLCompanyRoleRowIsSavedAndReadBack()
        Dim f = Open(Of SelroZo.SLCompanyRoleSetupForm)()
        Dim rows = SaveRow(f, f.Lanlafen_sl_companyroleDataGridView, f.Lanlafen_sl_companyroleBindingNavigatorSaveItem, "Z")
        Assert.Equal("Z", Assert.Single(rows)("val_companyrole"))
    End Sub
End Class
