''' <summary>
''' Edit > Individuals: IndividualForm with its DataSet, adapter and manager on lanlafen_individual.
''' </summary>
Public Class IndividualTests

    ''' <summary>
    ''' Every LastName the tests write starts with this marker, so the LIKE in CleanUp removes them
    ''' all.
    ''' </summary>
    Private Const Marker As String = "ZtIndividual"

    Private Sub CleanUp()
        TestDatabase.Execute("DELETE FROM lanlafen_individual WHERE LastName LIKE 'ZtIndividual%'")
        TestDatabase.Execute("DELETE FROM lanlafen_branch_codes WHERE branchname = 'ZtIndividual'")
    End Sub

    ''' <summary>Calls an adapter method of many arguments by name; the others stay Nothing.</summary>
    Private Function CallAdapterMethod(ByVal adapter As Object, ByVal name As String, ByVal argCount As Integer, ByVal values As Func(Of String, Object)) As Integer
        ' The adapter has several overloads of the same name, so one is picked by parameter count.
        ' Arguments are built in parameter order, each looked up by its parameter name.
        Dim m = adapter.GetType().GetMethods().First(Function(x) x.Name = name AndAlso x.GetParameters().Length = argCount)
        Return CInt(m.Invoke(adapter, m.GetParameters().Select(Function(p) values(p.Name)).ToArray()))
    End Function

    Private Function OpenForm() As SelroZo.IndividualForm
        TestDatabase.SignIn()
        Dim f As New SelroZo.IndividualForm()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Does what the user does in the next modal window of the named type, once it shows.</summary>
    Private Sub WhenShown(ByVal typeName As String, ByVal action As Action(Of Form))
        ' A Windows Forms timer ticks on the UI thread, so it keeps firing while a modal window
        ' runs its own message loop. It must be started before the click that opens the window,
        ' because that click does not return until the window closes. Polling stops at the first
        ' match, so the action runs once.
        Dim timer As New System.Windows.Forms.Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim w = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.GetType().Name = typeName)
                If w IsNot Nothing Then
                    timer.Stop()
                    action(w)
                End If
            End Sub
        timer.Start()
    End Sub

    Private Function Current(ByVal f As SelroZo.IndividualForm) As DataRowView
        Return CType(f.Lanlafen_individualBindingSource.Current, DataRowView)
    End Function

    <Fact>
    Public Sub AdapterInsertFillAndFullUpdateWrite()
        CleanUp()
        Try
            TestDatabase.SignIn()
            Dim adapter As New SelroZo.IndividualDataSetTableAdapters.lanlafen_individualTableAdapter()
            ' All 124 Insert arguments are Nothing except LastName and idgender, which is passed
            ' as a nullable UInteger 2. The return value is the count of rows written.
            Assert.Equal(1, CallAdapterMethod(adapter, "Insert", 124, Function(n) If(n = "LastName", Marker & "A", If(n = "idgender", CObj(CType(2UI, UInteger?)), Nothing))))
            Dim ds As New SelroZo.IndividualDataSet()
            adapter.Fill(ds.lanlafen_individual)
            ' IsLastNameNull is tested first because reading a null column through a typed row
            ' property throws.
            Dim row = ds.lanlafen_individual.Single(Function(r) Not r.IsLastNameNull AndAlso r.LastName = Marker & "A")
            Assert.Equal(2UI, row.idgender)
            Assert.True(row.IsFirstNameNull)
            row.MiddleName = "M"
            ' Only MiddleName changed, so Update writes exactly that one row.
            Assert.Equal(1, adapter.Update(ds.lanlafen_individual))

            Dim table = ds.lanlafen_individual
            ' Maps a parameter name to the row's current value. "Original_" is stripped so that
            ' both the new-value and original-value parameters read the same column, with NULL
            ' given as Nothing.
            Dim value As Func(Of String, Object) =
                Function(n)
                    Dim col = table.Columns(n.Replace("Original_", ""))
                    Return If(row.IsNull(col), Nothing, row(col))
                End Function
            ' Of the 249 arguments, only FirstName gets a new value, and the key is passed as
            ' UInteger. The rest repeat the row, so the update's original-value checks match the
            ' stored record.
            Assert.Equal(1, CallAdapterMethod(adapter, "Update", 249, Function(n) If(n = "FirstName", "Juan", If(n = "Original_idindividual", CUInt(row.idindividual), value(n)))))
            Assert.Equal("Juan", TestDatabase.Scalar("SELECT FirstName FROM lanlafen_individual WHERE idindividual = @id", "@id", row.idindividual))
        Finally
            CleanUp()
        End Try
    End Sub

    <Fact>
    Public Sub AddedIndividualWithProviderAndBranchCodeIsSaved()
        CleanUp()
        TestDatabase.Execute("INSERT INTO lanlafen_branch_codes (branchcode, branchname) VALUES ('ZTI', 'ZtIndividual')")
        Dim branchId = TestDatabase.Scalar("SELECT idbranch FROM lanlafen_branch_codes WHERE branchname = 'ZtIndividual'")
        Dim f = OpenForm()
        Try
            f.BindingNavigatorAddNewItem.PerformClick()
            ' The user clicks into the new row to fill it in.
            f.Lanlafen_individualDataGridView.CurrentCell = f.Lanlafen_individualDataGridView.Rows(f.Lanlafen_individualBindingSource.Position).Cells(0)
            Current(f)("LastName") = Marker & "B"
            ' The dialog handler is queued before SelBranch opens the dialog modally, and it picks
            ' the test branch by key.
            WhenShown("SelBranchCodeDialog",
                Sub(d)
                    Dim dlg = CType(d, SelroZo.SelBranchCodeDialog)
                    dlg.ComboBox1.SelectedValue = branchId
                    dlg.SaveSelectButton.PerformClick()
                End Sub)
            f.SelBranchToolStripButton.PerformClick()
            ' The branch is picked, then set, then the provider code is set. The query below
            ' expects both codes on the saved row.
            f.SetBranchToolStripButton.PerformClick()
            f.SetProvCodeToolStripButton.PerformClick()
            WhenShown("MessageBoxForm", Sub(m) m.Close())
            f.Lanlafen_individualBindingNavigatorSaveItem.PerformClick()

            ' The provider code expected is that of the first settings row by idcisasetting.
            Dim provider = TestDatabase.Scalar("SELECT lanlafen_set_value FROM lanlafen_settings ORDER BY idcisasetting LIMIT 1")
            Assert.Equal(1L, TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_individual WHERE LastName = @n AND RecordType = 'ID' AND ProviderCode = @p AND BranchCode = 'ZTI'", "@n", Marker & "B", "@p", provider))
        Finally
            f.Close()
            CleanUp()
        End Try
    End Sub

    <Fact>
    Public Sub DeleteAllIsRefusedWithAWrongAdminPassword()
        CleanUp()
        TestDatabase.Execute("INSERT INTO lanlafen_individual (LastName) VALUES ('ZtIndividualD')")
        Dim f = OpenForm()
        Try
            ' Both handlers are queued before the click: the password dialog gets a wrong entry,
            ' and the message that follows is closed.
            WhenShown("GetAdminPasswordDialog",
                Sub(d)
                    CType(d, SelroZo.GetAdminPasswordDialog).AdminPasswordTextBox.Text = "wrong"
                    CType(d, SelroZo.GetAdminPasswordDialog).OK_Button.PerformClick()
                End Sub)
            WhenShown("MessageBoxForm", Sub(m) m.Close())
            f.DeleteAllToolStripButton.PerformClick()
            ' The row still being there shows that nothing was deleted.
            Assert.Equal(1L, TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_individual WHERE LastName = 'ZtIndividualD'"))
        Finally
            f.Close()
            CleanUp()
        End Try
    End Sub

    <Fact>
    Public Sub FindPositionsOnLastNameAndSubjectNo()
        CleanUp()
        TestDatabase.Execute("INSERT INTO lanlafen_individual (LastName, ProviderSubjectNo) VALUES ('ZtIndividualF1', 'ZTS1'), ('ZtIndividualF2', 'ZTS2')")
        Dim f = OpenForm()
        Try
            ' Enter in the find box searches by last name, and the Subject No button searches
            ' ProviderSubjectNo.
            TestDatabase.TypeInto(f.FindTextToolStripTextBox, "ZtIndividualF2", enter:=True)
            Assert.Equal("ZtIndividualF2", Current(f)("LastName"))
            f.FindTextToolStripTextBox.Text = "ZTS1"
            f.FindSubjectNoToolStripButton.PerformClick()
            Assert.Equal("ZtIndividualF1", Current(f)("LastName"))
            ' A search that matches nothing must leave the position on the record found before.
            f.FindTextToolStripTextBox.Text = "ZtNobody"
            f.FindToolStripButton.PerformClick()
            Assert.Equal("ZtIndividualF1", Current(f)("LastName"))
        Finally
            f.Close()
            CleanUp()
        End Try
    End Sub
    <Fact>
    Public Sub LookupColumnShowsTheDescriptionOfTheStoredId()
        CleanUp()
        TestDatabase.Execute("DELETE FROM lanlafen_id_title WHERE desc_title = 'ZtTitle'")
        TestDatabase.Execute("INSERT INTO lanlafen_id_title (val_title, desc_title) VALUES ('ZT', 'ZtTitle')")
        ' The individual takes the key of the new title row, so the grid column must turn that key
        ' into its description.
        TestDatabase.Execute("INSERT INTO lanlafen_individual (RecordType, LastName, idtitle) SELECT 'ID', 'ZtIndividualT', idtitle FROM lanlafen_id_title WHERE desc_title = 'ZtTitle'")
        Dim f = OpenForm()
        Try
            Dim row = f.Lanlafen_individualDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(CType(r.DataBoundItem, DataRowView)("LastName")) = "ZtIndividualT")
            Assert.Equal("ZtTitle", row.Cells(f.DataGridViewTextBoxColumn8.Index).FormattedValue)
        Finally
            f.Close()
            CleanUp()
            ' The title row is removed after CleanUp has deleted the individual that refers to it.
            TestDatabase.Execute("DELETE FROM lanlafen_id_title WHERE desc_title = 'ZtTitle'")
        End Try
    End Sub
End Class
