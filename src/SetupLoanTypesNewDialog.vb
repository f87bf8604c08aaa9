''' <summary>
''' Edits the lanlafen_loantypes table in a data grid, with a second table filled as a lookup.
''' Loading fills both tables, and the save button writes all grid changes back through the
''' TableAdapterManager. The reload button skips the dataset and runs SQL directly: it empties the
''' table, copies rows from gl4, then refills the grid.
''' </summary>
Public Class SetupLoanTypesNewDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Lanlafen_loantypesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_loantypesBindingNavigatorSaveItem.Click
        ' Validate and both EndEdit calls commit the cell being edited to the dataset, so
        ' UpdateAll also saves that last change.
        Me.Validate()
        Try
            Me.Lanlafen_loantypesDataGridView.EndEdit()
            Me.Lanlafen_loantypesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SetupLoanTypesNewDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            ' Leaving here means the success message shows only when UpdateAll did not throw.
            Exit Sub
        End Try
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    Private Sub SetupLoanTypesNewDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowLookupDescriptions(Me.Lanlafen_loantypesDataGridView)
        ' The lookup table is filled first, then the loan types.
        Me.Lanlafen_ci_installmentcontracttypeTableAdapter.Fill(Me.CIInstConTypeLookupDataSet.lanlafen_ci_installmentcontracttype)
        Me.Lanlafen_loantypesTableAdapter.Fill(Me.SetupLoanTypesNewDataSet.lanlafen_loantypes)
    End Sub

    Private Sub Lanlafen_loantypesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_loantypesDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_loantypesDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_loantypesDataGridView.DataError
        ' Setting Cancel hides the grid's default error dialog for a bad cell value, and the cell
        ' keeps its edit.
        e.Cancel = True
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
        Application.DoEvents()
    End Sub

    Private Sub LoadCoopLoansToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCoopLoansToolStripButton.Click

        ' Choosing Cancel exits before any database change is made.
        If MsgBox("This will remove all Loans records here" & vbCrLf & _
                  "and will LOAD Coop Loan Types again." & vbCrLf & vbCrLf & _
                  "Click OK to continue...", _
                  MsgBoxStyle.OkCancel + MsgBoxStyle.Critical) = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        Dim cn0 As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd, cmd0 As MySql.Data.MySqlClient.MySqlCommand
        Dim query As String

        cn0.ConnectionString = My.Settings.citrussldbConnectionString
        cn0.Open()

        ' If the truncate fails, the connection is closed and the handler exits, so the insert
        ' never runs.
        query = "TRUNCATE TABLE lanlafen_loantypes"
        cmd0 = New MySql.Data.MySqlClient.MySqlCommand(query, cn0)
        Try
            cmd0.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            cn0.Close()
            Exit Sub
        End Try

        ' Only gl4 rows that are debit and subsidiary but not account are copied, with short_name
        ' stored as glshortname.
        query = "INSERT INTO lanlafen_loantypes (idgl4, gl4_code, glshortname) " & _
                "SELECT idgl4, gl4_code, short_name FROM gl4 " & _
                "WHERE debit and subsidiary and NOT account"
        cmd = New MySql.Data.MySqlClient.MySqlCommand(query, cn0)
        Try
            cmd.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' An insert failure is only shown, so the table may stay empty and the grid shows no
            ' rows.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        cn0.Close()

        ' Refilling is needed because the SQL bypassed the dataset, and any unsaved grid edits are
        ' lost.
        Me.Lanlafen_loantypesTableAdapter.Fill(Me.SetupLoanTypesNewDataSet.lanlafen_loantypes)
        Me.Lanlafen_loantypesDataGridView.Refresh()
        Application.DoEvents()
        Me.Lanlafen_loantypesDataGridView.Focus()

    End Sub

End Class
