''' <summary>
''' File > Import Excel Clients. The clients of an Excel workbook are read into the holding table
''' lanlafen_xlclients, shown, and then imported into lanlafen_individual, all of them or the
''' selected rows, the way Import Welneto Clients imports the accounting system's clients.
''' </summary>
Public Class ImportExcelClientsForm

    Private mbCancelProcess As Boolean

    ''' <summary>
    ''' Holding-table columns and the lanlafen_individual columns they are imported into.
    ''' </summary>
    Private ReadOnly msImportColumns(,) As String = { _
        {"ClientCode", "ProviderSubjectNo"}, {"FirstName", "FirstName"}, {"LastName", "LastName"}, _
        {"MiddleName", "MiddleName"}, {"SuffixName", "SuffixName"}, {"DateOfBirth", "DateOfBirth"}, _
        {"AddressFullAddress", "Address1FullAddress"}, {"AddressStreetNo", "Address1StreetNo"}, _
        {"AddressSubdivision", "Address1Subdivision"}, {"AddressBarangay", "Address1Barangay"}, _
        {"AddressCity", "Address1City"}, {"AddressProvince", "Address1Province"}, _
        {"AddressPostalCode", "Address1PostalCode"}}

    ''' <summary>
    ''' The header row loaded here is the one ImportClients reads through
    ''' LanlafenHeaderBindingSource; the holding table is reloaded so clients read in earlier
    ''' sessions show again.
    ''' </summary>
    Private Sub ImportExcelClientsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_headerTableAdapter.Fill(Me.Lanlafen_headerDataSet.lanlafen_header)
        Me.Lanlafen_xlclientsTableAdapter.Fill(Me.ExcelClientsDataSet.lanlafen_xlclients)
    End Sub

    Private Sub OpenExcelFileToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenExcelFileToolStripButton.Click
        If OpenFileDialog1.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            ReadWorkbook(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Reads the workbook's first sheet into lanlafen_xlclients, in place of the rows held before.
    ''' Its first row names the columns as the holding table does (ClientCode, FirstName, ...);
    ''' every other non-empty row is one client.
    ''' </summary>
    Friend Sub ReadWorkbook(ByVal sFileName As String)
        ' The held rows come from Fill, so Delete only marks them deleted; the UpdateAll at the
        ' end removes them from the database in the same pass that inserts the new rows.
        Dim oClients As ExcelClientsDataSet.lanlafen_xlclientsDataTable = ExcelClientsDataSet.lanlafen_xlclients
        For Each oRow As DataRow In oClients.Rows
            oRow.Delete()
        Next
        ' The workbook is opened read-only, and both Using blocks close the stream and reader even
        ' when a cell conversion throws.
        Using oStream As IO.Stream = IO.File.Open(sFileName, IO.FileMode.Open, IO.FileAccess.Read)
            Using oReader As ExcelDataReader.IExcelDataReader = ExcelDataReader.ExcelReaderFactory.CreateReader(oStream)
                Dim oColumns As New List(Of DataColumn)
                If oReader.Read() Then
                    For i As Integer = 0 To oReader.FieldCount - 1
                        ' A header text that names no holding-table column yields Nothing here.
                        ' Its place in the list is still kept, so field i of every data row still
                        ' lines up with oColumns(i).
                        oColumns.Add(oClients.Columns(Convert.ToString(oReader.GetValue(i)).Trim))
                    Next
                End If
                Do While oReader.Read()
                    Dim oClient As ExcelClientsDataSet.lanlafen_xlclientsRow = oClients.Newcisa_xlclientsRow()
                    Dim bEmpty As Boolean = True
                    ' Only the fields that have a header are read: with 5 headers and a 7-field
                    ' row, fields 5 and 6 are ignored.
                    For i As Integer = 0 To Math.Min(oColumns.Count, oReader.FieldCount) - 1
                        ' Unknown headers, the idxlclient key column and blank or whitespace-only
                        ' cells are skipped, so the key is never taken from the sheet.
                        If oColumns(i) IsNot Nothing AndAlso oColumns(i) IsNot oClients.idxlclientColumn _
                            AndAlso oReader.GetValue(i) IsNot Nothing AndAlso Convert.ToString(oReader.GetValue(i)).Trim <> "" Then
                            If oColumns(i).DataType Is GetType(Date) Then
                                ' CDate accepts a real date cell or a date-like text; a text it
                                ' cannot read throws, and the read stops with none of the changes
                                ' saved.
                                oClient(oColumns(i)) = CDate(oReader.GetValue(i))
                            Else
                                oClient(oColumns(i)) = Convert.ToString(oReader.GetValue(i)).Trim
                            End If
                            bEmpty = False
                        End If
                    Next
                    ' A row whose every used cell was blank is dropped instead of being stored as
                    ' an empty client.
                    If Not bEmpty Then
                        oClients.Addcisa_xlclientsRow(oClient)
                    End If
                Loop
            End Using
        End Using
        ' Pending grid edits are committed first, so UpdateAll sends them together with the
        ' deletions and new rows.
        Me.Validate()
        Me.Lanlafen_xlclientsDataGridView.EndEdit()
        Me.Lanlafen_xlclientsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ExcelClientsDataSet)
        ' Reloads from the database, so the grid shows the rows as stored, with the values the
        ' database gave them.
        Me.Lanlafen_xlclientsTableAdapter.Fill(Me.ExcelClientsDataSet.lanlafen_xlclients)
    End Sub

    Private Sub ImportClientsToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportClientsToolStripButton.Click
        ImportClients(False)
    End Sub

    Private Sub ImpSelOnlyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpSelOnlyToolStripButton.Click
        ImportClients(True)
    End Sub

    ''' <summary>
    ''' Imports the held clients (all, or the grid's selected rows) into lanlafen_individual as
    ''' ID records with the header's provider code and reference date. Progress shows in Main's
    ''' status bar; Cancel stops the import after the current client.
    ''' </summary>
    Friend Sub ImportClients(ByVal bSelectedOnly As Boolean)
        Dim oClients As New List(Of ExcelClientsDataSet.lanlafen_xlclientsRow)
        If bSelectedOnly Then
            For Each oGridRow As DataGridViewRow In Lanlafen_xlclientsDataGridView.SelectedRows
                ' Only whole selected rows count here, not single selected cells.
                oClients.Add(CType(CType(oGridRow.DataBoundItem, DataRowView).Row, ExcelClientsDataSet.lanlafen_xlclientsRow))
            Next
        Else
            ' Takes every row of the table, whatever the grid shows.
            For Each oClient As ExcelClientsDataSet.lanlafen_xlclientsRow In ExcelClientsDataSet.lanlafen_xlclients.Rows
                oClients.Add(oClient)
            Next
        End If
        If oClients.Count = 0 Then
            MsgBox("No clients to import!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The header row current in the header binding supplies the provider code and reference
        ' date for every client imported in this run.
        Dim oHeaderRow As lanlafen_headerDataSet.lanlafen_headerRow = CType(CType(LanlafenHeaderBindingSource.Current, DataRowView).Row, lanlafen_headerDataSet.lanlafen_headerRow)

        ImportClientsToolStripButton.Enabled = False
        ImpSelOnlyToolStripButton.Enabled = False
        CloseToolStripButton.Enabled = False
        ToolStripSeparator1.Visible = True
        CancelToolStripButton.Visible = True
        Main.AppProgressBar.Visible = True
        Main.AppProgressBar.Value = 0
        ' The flag is cleared at the start, so a Cancel click from an earlier run does not stop
        ' this one.
        mbCancelProcess = False

        Dim iImported As Integer = 0
        For Each oClient As ExcelClientsDataSet.lanlafen_xlclientsRow In oClients
            ' The percentage counts the client about to be imported, and Int truncates: with 3
            ' clients it shows 33, 66, then 100.
            Dim iProgCnt As Integer = CInt(Int((iImported + 1) / oClients.Count * 100))
            Main.AppStatusLabel.Text = "Importing Clients...  " & iProgCnt & "%"
            Main.AppProgressBar.Value = iProgCnt
            ' DoEvents lets a Cancel click run CancelToolStripButton_Click, which sets the flag
            ' tested just below.
            My.Application.DoEvents()
            If mbCancelProcess = True Then
                ' DefaultButton2 makes No the default. Answering No clears the flag and goes on
                ' with this same client.
                If (MsgBox("Cancel Import Clients process?", MsgBoxStyle.YesNo + MsgBoxStyle.Question _
                    + MsgBoxStyle.DefaultButton2)) = MsgBoxResult.Yes Then
                    ' Clients imported before this point stay stored, because each one was saved
                    ' on its own.
                    Exit For
                End If
                mbCancelProcess = False
            End If

            Dim oIndividual As IndividualDataSet.lanlafen_individualRow = IndividualDataSet.lanlafen_individual.Newcisa_individualRow()
            oIndividual.RecordType = "ID"
            oIndividual.ProviderCode = oHeaderRow.ProviderCode
            oIndividual.SubjectReferenceDate = oHeaderRow.FileReferenceDate
            For i As Integer = 0 To msImportColumns.GetUpperBound(0)
                ' The target column gets the source column's value by name, DBNull included; all
                ' 13 pairs of msImportColumns are copied.
                oIndividual(msImportColumns(i, 1)) = oClient(msImportColumns(i, 0))
            Next
            IndividualDataSet.lanlafen_individual.Addcisa_individualRow(oIndividual)
            ' Saving after each client makes each one a separate write, so a cancel or an error
            ' keeps the ones already done.
            Lanlafen_individualTableAdapter.Update(IndividualDataSet.lanlafen_individual)
            iImported = iImported + 1
        Next

        Main.AppProgressBar.Visible = False
        Main.AppStatusLabel.Text = "Ready"
        CancelToolStripButton.Visible = False
        ToolStripSeparator1.Visible = False
        ImportClientsToolStripButton.Enabled = True
        ImpSelOnlyToolStripButton.Enabled = True
        CloseToolStripButton.Enabled = True
        ' The count covers only the clients written before a cancel.
        MsgBox(iImported & " client(s) imported.", MsgBoxStyle.Information)
    End Sub

    Private Sub CancelToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelToolStripButton.Click
        mbCancelProcess = True
    End Sub

    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
    End Sub

End Class
