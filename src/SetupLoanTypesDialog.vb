' Keeps a loan types lookup table in step with a filtered selection of the gl4 table, and lets the
' user edit and save installment contract types. On load the form fills the lookup, gl4 and
' contract-type datasets. It then compares the lookup with gl4, first by row count and, if the
' counts match, row by row. Any difference truncates and repopulates the lookup table through a
' direct MySQL connection, then refills the lookup dataset. Saving pushes pending grid edits into
' the dataset before the table adapter manager writes them to the database.
Imports MySql.Data.MySqlClient

''' <summary>
''' Import Loan Types From Welneto to LANLAFEN
''' </summary>
Public Class SetupLoanTypesDialog

    ''' <summary>
    ''' Setting DialogResult before Close lets a caller that opened the form with ShowDialog read
    ''' OK.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Save data to DB
    ''' </summary>
    Private Sub Lanlafen_ci_installmentcontracttypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lanlafen_ci_installmentcontracttypeBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's value, and the two EndEdit calls push pending
        ' grid and binding-source edits into the dataset; without them the last edited cell could
        ' be left out of UpdateAll.
        Me.Validate()
        Try
            Me.Lanlafen_ci_installmentcontracttypeDataGridView.EndEdit()
            Me.Lanlafen_ci_installmentcontracttypeBindingSource.EndEdit()
            ' UpdateAll writes every pending insert, update and delete in the dataset; on any
            ' exception the user sees the error and the success message is skipped.
            Me.TableAdapterManager.UpdateAll(Me.SetupLoanTypesDataSet)
        Catch ex As Exception
            MsgBox("Records could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        MsgBox("Records saved successfully!", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Load data from DB
    ''' </summary>
    Private Sub SetupLoanTypesDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowLookupDescriptions(Me.Lanlafen_ci_installmentcontracttypeDataGridView)
        Me.Lanlafen_loantypesTableAdapter.Fill(Me.LoanTypesLookupDataSet.lanlafen_loantypes)
        Me.Gl4TableAdapter.Fill(Me.WelnetoLoanTypesLookupDataSet.gl4)
        Me.Lanlafen_ci_installmentcontracttypeTableAdapter.Fill(Me.SetupLoanTypesDataSet.lanlafen_ci_installmentcontracttype)

        'check that lanlafen_loantypes table is populated accurately with gl4 table entries
        If WelnetoLoanTypesLookupBindingSource.Count <> LoanTypesLookupBindingSource.Count Then
            ' Unequal counts go straight to a rebuild with no row comparison; for example, 5 gl4
            ' rows against 4 lookup rows.
            Dim myConnection As New MySqlConnection

            'update lanlafen_loantypes table, truncated first
            Dim sql As String

            myConnection.ConnectionString = My.Settings.citrussldbConnectionString
            myConnection.Open()
            ' Truncating first makes the insert below replace the contents instead of adding
            ' duplicates; if the truncate fails, the method returns and leaves both the table and
            ' the in-memory lookup unchanged.
            sql = "TRUNCATE TABLE lanlafen_loantypes"
            Dim myCmd2 As New MySqlCommand(sql, myConnection)
            Try
                ' A MySqlException here is reported, and the insert below is skipped.
                myCmd2.ExecuteNonQuery()
            Catch myException As MySqlException
                MsgBox("Could not rebuild the loan types list: " & myException.Message, MsgBoxStyle.Critical)
                myConnection.Close()
                Return
            End Try

            ' Copies only gl4 rows where debit and subsidiary are true and account is false, with
            ' short_name stored as glshortname; if this fails the table is left empty, and the
            ' refill below still runs.
            sql = "INSERT INTO lanlafen_loantypes (idgl4, glshortname) SELECT idgl4, short_name FROM gl4 WHERE debit and subsidiary and NOT account"
            Dim myCmd As New MySqlCommand(sql, myConnection)
            Try
                myCmd.ExecuteNonQuery()
            Catch myException As MySqlException
                MsgBox("Could not rebuild the loan types list: " & myException.Message, MsgBoxStyle.Critical)
            End Try
            myConnection.Close()
            ' Refilling makes the bound lookup dataset match the table just rebuilt.
            Me.Lanlafen_loantypesTableAdapter.Fill(Me.LoanTypesLookupDataSet.lanlafen_loantypes)
        Else
            'might be different, need to compare row by row
            Dim loops As Integer = 0
            Dim listsDiffer As Boolean = False

            'make sure that current is at lowest element
            Me.LoanTypesLookupBindingSource.MoveLast()
            ' MoveFirst puts both sources at position 0, so the loop below walks them in step from
            ' the first row.
            Me.LoanTypesLookupBindingSource.MoveFirst()

            Me.WelnetoLoanTypesLookupBindingSource.MoveLast()
            Me.WelnetoLoanTypesLookupBindingSource.MoveFirst()

            'assign to loops, limit of how many times to loop
            loops = WelnetoLoanTypesLookupBindingSource.Count

            ' Rows are paired by position, so identical rows in a different order count as a
            ' difference. For example, with 3 rows each and a mismatched idgl4 in the second pair,
            ' the loop stops at i = 2; with 0 rows it never runs and no rebuild happens.
            For i = 1 To loops
                Dim welnetoRow As WelnetoLoanTypesLookupDataSet.gl4Row
                Dim lanlafenRow As SelroZo.LoanTypesLookupDataSet.lanlafen_loantypesRow

                welnetoRow = CType(CType(Me.WelnetoLoanTypesLookupBindingSource.Current, DataRowView).Row, WelnetoLoanTypesLookupDataSet.gl4Row)
                lanlafenRow = CType(CType(Me.LoanTypesLookupBindingSource.Current, DataRowView).Row, LoanTypesLookupDataSet.lanlafen_loantypesRow)

                ' Or evaluates both comparisons, and a mismatch in either the name or the id flags
                ' the lists as different.
                If welnetoRow.short_name <> lanlafenRow.glshortname Or welnetoRow.idgl4 <> lanlafenRow.idgl4 Then
                    listsDiffer = True
                    Exit For
                End If

                Me.WelnetoLoanTypesLookupBindingSource.MoveNext()
                Me.LoanTypesLookupBindingSource.MoveNext()
            Next

            ' Same truncate, insert and refill as in the count-mismatch branch, with the same
            ' early return if the truncate fails.
            If listsDiffer Then
                Dim myConnection As MySqlConnection
                myConnection = New MySqlConnection

                'update lanlafen_loantypes table, truncated first
                Dim sql As String

                myConnection.ConnectionString = My.Settings.citrussldbConnectionString
                myConnection.Open()

                sql = "TRUNCATE TABLE lanlafen_loantypes"
                Dim myCmd2 As New MySqlCommand(sql, myConnection)
                Try
                    myCmd2.ExecuteNonQuery()
                Catch myException As MySqlException
                    MsgBox("Could not rebuild the loan types list: " & myException.Message, MsgBoxStyle.Critical)
                    myConnection.Close()
                    Return
                End Try

                sql = "INSERT INTO lanlafen_loantypes (idgl4, glshortname) SELECT idgl4, short_name FROM gl4 WHERE debit and subsidiary and NOT account"
                Dim myCmd As New MySqlCommand(sql, myConnection)
                Try
                    myCmd.ExecuteNonQuery()
                Catch myException As MySqlException
                    MsgBox("Could not rebuild the loan types list: " & myException.Message, MsgBoxStyle.Critical)
                End Try
                myConnection.Close()
                Me.Lanlafen_loantypesTableAdapter.Fill(Me.LoanTypesLookupDataSet.lanlafen_loantypes)
            End If
        End If
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
        ' DoEvents lets window messages queued by the close be processed before the handler
        ' returns.
        Application.DoEvents()
    End Sub

    Private Sub Lanlafen_ci_installmentcontracttypeDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lanlafen_ci_installmentcontracttypeDataGridView.CellContentClick

    End Sub

    Private Sub Lanlafen_ci_installmentcontracttypeDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Lanlafen_ci_installmentcontracttypeDataGridView.DataError
        ' Handling DataError replaces the grid's default error dialog for bad cell values, and
        ' Cancel is set so the failing operation does not go ahead.
        e.Cancel = True
    End Sub

    Private Sub SetupLoanTypesDialog_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub
End Class
