''' <summary>
''' A data-entry window for individual records. Load fills the lookup tables, the settings table and
''' the individual table, then reads a provider code from the current settings row. The two private
''' code fields carry values between handlers: the branch dialog sets one, and the toolbar buttons
''' stamp both into the current grid row. The window also searches rows by last name or subject
''' number, saves all edits back in one call, and can empty the whole table after an admin password
''' dialog and a confirmation.
''' </summary>
Public Class IndividualForm

    ''' <summary>
    ''' Read once at Load. It is left as "" when the settings value cannot be read, and it is
    ''' written into the grid only by the provider-code button.
    ''' </summary>
    Private msSetProviderCode As String
    ''' <summary>
    ''' Reset to "" on every Load and changed only when the branch dialog closes with OK, so a new
    ''' window starts with no branch code to stamp.
    ''' </summary>
    Private msSetBranchCode As String

    Private Sub Lanlafen_individualBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_individualBindingNavigatorSaveItem.Click
        ' Validate raises validation on the focused control, so a value still being typed is
        ' committed before the EndEdit calls push it into the data set.
        Me.Validate()
        Try
            Me.Lanlafen_individualDataGridView.EndEdit()
            Me.Lanlafen_individualBindingSource.EndEdit()
            ' UpdateAll sends the data set's inserts, updates and deletes to the database. Any
            ' exception shows its message and returns before the success box.
            Me.TableAdapterManager.UpdateAll(Me.IndividualDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)

    End Sub

    Private Sub IndividualForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowLookupDescriptions(Me.Lanlafen_individualDataGridView)

        Me.ClientTableAdapter.Fill(Me.WelnetoClientLookupDataSet.client)
        Me.Lanlafen_id_titleTableAdapter.Fill(Me.TitleLookupDataSet.lanlafen_id_title)
        Me.Lanlafen_id_genderTableAdapter1.Fill(Me.GenderLookupDataSet.lanlafen_id_gender)
        Me.Lanlafen_id_countryTableAdapter.Fill(Me.CountryLookupDataSet.lanlafen_id_country)
        Me.Lanlafen_id_yesnoTableAdapter.Fill(Me.YesNoLookupDataSet.lanlafen_id_yesno)
        Me.Lanlafen_id_civilstatusTableAdapter.Fill(Me.CivilStatusLookupDataSet.lanlafen_id_civilstatus)
        Me.Lanlafen_id_addresstypeTableAdapter.Fill(Me.AddressTypeLookupDataSet.lanlafen_id_addresstype)
        Me.Lanlafen_id_holtypeTableAdapter.Fill(Me.HOLTypeLookupDataSet.lanlafen_id_holtype)
        Me.Lanlafen_id_identtypeTableAdapter.Fill(Me.IdentTypeLookupDataSet.lanlafen_id_identtype)
        Me.Lanlafen_id_idtypeTableAdapter.Fill(Me.IDTypeLookupDataSet.lanlafen_id_idtype)
        Me.Lanlafen_id_contacttypeTableAdapter.Fill(Me.ContactTypeLookupDataSet.lanlafen_id_contacttype)
        Me.Lanlafen_id_psicTableAdapter.Fill(Me.PSICLookupDataSet.lanlafen_id_psic)
        Me.Lanlafen_id_annualmonthlyTableAdapter.Fill(Me.AnnualMonthlyLookupDataSet.lanlafen_id_annualmonthly)
        Me.Lanlafen_id_currencyTableAdapter.Fill(Me.CurrencyLookupDataSet.lanlafen_id_currency)
        Me.Lanlafen_id_occupstatusTableAdapter.Fill(Me.OccupStatusLookupDataSet.lanlafen_id_occupstatus)
        Me.Lanlafen_id_psocTableAdapter.Fill(Me.PSOCLookupDataSet.lanlafen_id_psoc)
        Me.Lanlafen_settingsTableAdapter.Fill(Me.Lanlafen_settings_pcDataSet.lanlafen_settings)
        Me.Lanlafen_branch_codesTableAdapter.Fill(Me.BranchCodeLookupDataSet.lanlafen_branch_codes)

        Me.Lanlafen_individualTableAdapter.Fill(Me.IndividualDataSet.lanlafen_individual)

        ' The provider code comes from whichever settings row is current in
        ' SelProviderCodeBindingSource after the settings fill above.
        Dim SelProviderCodeRow As lanlafen_settings_pcDataSet.lanlafen_settingsRow = CType((SelProviderCodeBindingSource.Current), DataRowView).Row
        msSetProviderCode = ""
        ' In a typed data set, reading a column that holds DBNull throws, so the catch turns a
        ' missing value into an empty code.
        Try
            msSetProviderCode = SelProviderCodeRow.lanlafen_set_value
        Catch ex As Exception
            msSetProviderCode = ""
        End Try
        ProviderCodeLabel.Text = "Provider Code:  " + msSetProviderCode

        msSetBranchCode = ""
        BranchCodeLabel.Text = "Branch Code:  " + msSetBranchCode

        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Cancelling the event stops the grid from showing its default error dialog when a cell value
    ''' cannot be formatted or parsed.
    ''' </summary>
    Private Sub Lanlafen_individualDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_individualDataGridView.DataError
        'ignore errors
        e.Cancel = True

    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
        Application.DoEvents()
    End Sub

    Private Sub SelBranchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelBranchToolStripButton.Click
        'used to set Branch code for a selected individual.
        Dim SelBranchDlg As New SelBranchCodeDialog
        'set properties
        SelBranchDlg.CurrentBranchCode = msSetBranchCode
        ' If the dialog closes with anything but OK, the previous code is kept. The label is
        ' refreshed either way.
        Dim Response As DialogResult = SelBranchDlg.ShowDialog(Me)
        If Response = Windows.Forms.DialogResult.OK Then
            'save selected values
            msSetBranchCode = SelBranchDlg.CurrentBranchCode
        End If
        SelBranchDlg.Dispose()
        BranchCodeLabel.Text = "Branch Code:  " + msSetBranchCode
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The value goes into the cell at position 12, so moving grid columns changes which field
    ''' receives the branch code. It reaches the database only after Save.
    ''' </summary>
    Private Sub SetBranchToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBranchToolStripButton.Click
        'sets Branch Code for Selected Individual
        Lanlafen_individualDataGridView.CurrentRow.Cells(12).Value = msSetBranchCode
    End Sub

    Private Sub SetProvCodeToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetProvCodeToolStripButton.Click
        'sets Record Type and Provider Code for selected individual
        Lanlafen_individualDataGridView.CurrentRow.Cells(10).Value = "ID"
        Lanlafen_individualDataGridView.CurrentRow.Cells(11).Value = msSetProviderCode

    End Sub

    Private Sub FindToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripButton.Click
        'Manually find a specific Last Name
        Dim sFindText As String = ""
        Dim iRecNo As Integer = 0
        Dim iSavedRecNo As Integer = 0
        Dim sFindField As String = ""

        sFindText = FindTextToolStripTextBox.Text.Trim
        If sFindText = "" Then Exit Sub
        If Lanlafen_individualBindingSource.Count = 0 Then Exit Sub

        sFindField = "LastName"

        iSavedRecNo = Lanlafen_individualBindingSource.Position
        ' Find returns the index of the first row whose LastName equals the whole trimmed text, or
        ' -1. For example, "Cruz" matches a row holding "Cruz" but not one holding "Cruzado".
        iRecNo = Lanlafen_individualBindingSource.Find(sFindField, sFindText)

        If iRecNo <> -1 Then
            Lanlafen_individualBindingSource.Position = iRecNo
        Else
            ' Putting back the saved position leaves the current row unchanged when no row
            ' matches.
            Lanlafen_individualBindingSource.Position = iSavedRecNo
        End If
        Application.DoEvents()
    End Sub

    Private Sub FindTextToolStripTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FindTextToolStripTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter always runs the last-name search. The subject-number search runs only from its
            ' own button.
            FindToolStripButton_Click(sender, e)
        End If

    End Sub

    Private Sub DeleteAllToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAllToolStripButton.Click
        'Delete ALL Records in Table
        Dim oMysqlconn As MySql.Data.MySqlClient.MySqlConnection
        Dim oMysqlcmd As MySql.Data.MySqlClient.MySqlCommand
        Dim sSQLcmd As String

        GetAdminPasswordDialog.ShowDialog(Me)

        ' Only a Cancel result from the password dialog stops here. Any other result goes on to
        ' the confirmation box.
        If (GetAdminPasswordDialog.DialogResult = System.Windows.Forms.DialogResult.Cancel) Then
            Exit Sub
        End If
        ' DefaultButton2 makes Cancel the default button, so pressing Enter on the box does not
        ' delete anything.
        If MsgBox("Are you sure you want to DELETE ALL Records?" + vbNewLine + vbNewLine + _
          "Click OK to continue...", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        oMysqlconn = New MySql.Data.MySqlClient.MySqlConnection

        oMysqlconn.ConnectionString = My.Settings.citrussldbConnectionString

        oMysqlconn.Open()

        'DELETE AL RECORDS
        sSQLcmd = "TRUNCATE TABLE lanlafen_individual"
        oMysqlcmd = New MySql.Data.MySqlClient.MySqlCommand(sSQLcmd, oMysqlconn)
        Try
            ' A MySqlException is caught and dropped, so a failed truncate shows no message and
            ' the grid is simply reloaded.
            oMysqlcmd.ExecuteNonQuery()
        Catch myerror As MySql.Data.MySqlClient.MySqlException

        End Try

        oMysqlconn.Close()

        ' Reloading from the server makes the grid show the table as it now stands, empty when the
        ' truncate succeeded.
        Me.Lanlafen_individualTableAdapter.Fill(Me.IndividualDataSet.lanlafen_individual)
        Lanlafen_individualDataGridView.Refresh()
        Application.DoEvents()
        Lanlafen_individualDataGridView.Focus()
    End Sub

    Private Sub FindSubjectNoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindSubjectNoToolStripButton.Click
        'Manually find a specific Subject No
        Dim sFindText As String = ""
        Dim iRecNo As Integer = 0
        Dim iSavedRecNo As Integer = 0
        Dim sFindField As String = ""

        sFindText = FindTextToolStripTextBox.Text.Trim
        If sFindText = "" Then Exit Sub
        If Lanlafen_individualBindingSource.Count = 0 Then Exit Sub

        ' This search works like the last-name search, but matches the ProviderSubjectNo column
        ' against the same text box.
        sFindField = "ProviderSubjectNo"

        iSavedRecNo = Lanlafen_individualBindingSource.Position
        iRecNo = Lanlafen_individualBindingSource.Find(sFindField, sFindText)

        If iRecNo <> -1 Then
            Lanlafen_individualBindingSource.Position = iRecNo
        Else
            Lanlafen_individualBindingSource.Position = iSavedRecNo
        End If
        Application.DoEvents()
    End Sub

End Class
