Imports SelroZo.WelnetoClientsDataSetTableAdapters

Partial Public Class ImportWelnetoClientsForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These two checkboxes are the screen's filters for active clients and for clients with loans.
    ''' WithEvents lets their events be handled through Handles clauses.
    ''' </summary>
    Friend WithEvents ActiveClientsOnlyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ClientsWithLoansOnlyCheckBox As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Set by the Cancel button and polled and cleared inside the ImportClients loop. Its value can
    ''' only change there because the loop calls DoEvents, which lets the Cancel click run.
    ''' </summary>
    Private mbCancelProcess As Boolean    'flag, process cancelled

    Private Sub ClientBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub ImportWelnetoClientsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The header table is filled before the client table. If either Fill throws, the steps
        ' after it never run, so a failed header load also leaves the client list empty.
        Me.Lanlafen_headerTableAdapter.Fill(Me.Lanlafen_headerDataSet.lanlafen_header)
        ' Fill runs the adapter's query and loads the result into the client table of the typed
        ' DataSet that the grid columns display.
        Me.ClientTableAdapter.Fill(Me.WelnetoClientsDataSet.client)

    End Sub

    ''' <summary>
    ''' Wired by its Handles clause, so the toolbar button closes this form.
    ''' </summary>
    Private Sub CloseToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripButton.Click
        Me.Close()
        ' Close only starts the shutdown. DoEvents handles the window messages already queued,
        ' including those raised by closing, before this click handler returns.
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' The import takes rows by enumerating ClientBindingSource, so it uses the binding source's
    ''' current view of the client table, with its filter and sort, rather than every row in the
    ''' table.
    ''' </summary>
    Private Sub ImportClientsToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportClientsToolStripButton.Click
        'Import all clients listed in the grid
        Dim oClientRows As New List(Of WelnetoClientsDataSet.clientRow)
        ' Each item in the binding source is a DataRowView, so its Row is cast back to the typed
        ' clientRow that ImportClients reads.
        For Each oRowView As DataRowView In ClientBindingSource
            oClientRows.Add(CType(oRowView.Row, WelnetoClientsDataSet.clientRow))
        Next
        ImportClients(oClientRows)
    End Sub

    Private Sub ImpSelOnlyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpSelOnlyToolStripButton.Click
        'Import only the clients whose rows have a selected cell
        Dim oClientRows As New List(Of WelnetoClientsDataSet.clientRow)
        Dim oClientRow As WelnetoClientsDataSet.clientRow
        ' SelectedCells can hold several cells from one row, so the Contains check below removes
        ' repeats. For example, three cells picked in one row and one cell in another give two
        ' clients. The list follows the order of SelectedCells, not the order of rows in the grid.
        For Each oCell As DataGridViewCell In ClientDataGridView.SelectedCells
            oClientRow = CType(CType(oCell.OwningRow.DataBoundItem, DataRowView).Row, WelnetoClientsDataSet.clientRow)
            If Not oClientRows.Contains(oClientRow) Then oClientRows.Add(oClientRow)
        Next
        ImportClients(oClientRows)
    End Sub

    ''' <summary>
    ''' Only raises the flag. The import loop sees it at its next DoEvents call, so the client being
    ''' inserted at that moment is still written.
    ''' </summary>
    Private Sub CancelToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelToolStripButton.Click
        mbCancelProcess = True
    End Sub

    ''' <summary>
    ''' Copies the given Welneto clients into lanlafen_individual, keeping idclient: record type
    ''' "ID", provider code and subject reference date from the LANLAFEN header.
    ''' </summary>
    Private Sub ImportClients(ByVal oClientRows As List(Of WelnetoClientsDataSet.clientRow))
        Dim oHeaderRow As lanlafen_headerDataSet.lanlafen_headerRow
        Dim oIndividualTableAdapter As New IndividualDataSetTableAdapters.lanlafen_individualTableAdapter
        ' If the list is empty the loop body never runs, so the division by iRecCount below never
        ' happens and the final message reports 0 clients.
        Dim iRecCount As Integer = oClientRows.Count
        Dim iProgCnt As Integer
        Dim iImported As Integer = 0

        ' The header check comes before any controls are disabled, so leaving early here keeps the
        ' toolbar as it was.
        If LanlafenHeaderBindingSource.Current Is Nothing Then
            MsgBox("No LANLAFEN Header record!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The header row at the binding source's current position supplies the provider code and
        ' reference date for every client in this run.
        oHeaderRow = CType((LanlafenHeaderBindingSource.Current), DataRowView).Row

        ' Import, import-selected and Close are disabled because DoEvents in the loop would
        ' otherwise let them start a second import or close the form partway through.
        ImportClientsToolStripButton.Enabled = False
        ImpSelOnlyToolStripButton.Enabled = False
        CloseToolStripButton.Enabled = False
        ToolStripSeparator1.Visible = True
        CancelToolStripButton.Visible = True
        Main.AppProgressBar.Value = 0
        Main.AppProgressBar.Visible = True
        ' Clearing the flag here stops a Cancel click made before this run from ending it at the
        ' first row.
        mbCancelProcess = False

        For Each oClient As WelnetoClientsDataSet.clientRow In oClientRows
            ' Progress is computed before the insert and counts the row about to be written. With
            ' 3 rows, Int truncates (1/3)*100 to 33, then gives 66, then 100. With 4 rows it gives
            ' 25, 50, 75, 100.
            iProgCnt = CInt(Int((iImported + 1) / iRecCount * 100))
            Main.AppStatusLabel.Text = "Importing Clients...  " & iProgCnt & "%"
            ' Step is set to the gap between the bar's current value and the target, so
            ' PerformStep lands exactly on iProgCnt. The step is zero when the percentage has not
            ' moved.
            Main.AppProgressBar.Step = iProgCnt - Main.AppProgressBar.Value
            Main.AppProgressBar.PerformStep()
            ' This is the only point where Cancel clicks are delivered and the status label and
            ' bar repaint during the loop.
            My.Application.DoEvents()

            ' Answering Yes exits before this client's insert, so iImported counts only rows
            ' already written; those rows stay in the table. Answering No clears the flag and the
            ' current client is still inserted.
            If mbCancelProcess = True Then
                If (MsgBox("Cancel Import Clients process?", MsgBoxStyle.YesNo + MsgBoxStyle.Question _
                    + MsgBoxStyle.DefaultButton2)) = MsgBoxResult.Yes Then

                    Exit For
                End If
                mbCancelProcess = False
            End If

            'idclient, record type, provider/branch code, reference date, subject no, title, names
            With oClient
                ' Each client is written by its own Insert call as the loop reaches it. If Insert
                ' throws, control leaves the method and the restore steps after the loop do not
                ' run. Null first, last and middle names and a null city are passed as Nothing,
                ' and a null birthdate as an empty Date?. The address joins street, town and city,
                ' using "" for a null part, and Trim removes only outer spaces. For example,
                ' street null, town "A" and city "B" give "A B", but street "X", town null and
                ' city "Y" give "X  Y" with two spaces.
                oIndividualTableAdapter.Insert(.idclient, "ID", oHeaderRow.ProviderCode, Nothing, oHeaderRow.FileReferenceDate, _
                    .client_code, Nothing, If(.IsfirstnameNull, Nothing, .firstname), If(.IslastnameNull, Nothing, .lastname), _
                    If(.IsmidnameNull, Nothing, .midname), Nothing, Nothing, Nothing, Nothing, _
                    If(.IsbirthdateNull, New Date?, .birthdate), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Trim(If(.IsstreetNull, "", .street) & " " & If(.IstownNull, "", .town) & " " & If(.IscityNull, "", .city)), _
                    Nothing, Nothing, Nothing, Nothing, If(.IscityNull, Nothing, .city), Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    Nothing, Nothing, Nothing, Nothing)
            End With
            ' The count rises only after Insert returns, so it matches the rows actually written.
            iImported = iImported + 1
        Next

        ' After a cancel, this reports the number of rows inserted before the loop stopped.
        MsgBox(iImported & " Clients imported successfully!", MsgBoxStyle.Information)
        ' These steps undo the changes made before the loop: Cancel is hidden again, the status
        ' and progress bar are reset, and the three buttons are enabled.
        ToolStripSeparator1.Visible = False
        CancelToolStripButton.Visible = False
        Main.AppStatusLabel.Text = "Ready"
        Main.AppProgressBar.Visible = False
        ImportClientsToolStripButton.Enabled = True
        ImpSelOnlyToolStripButton.Enabled = True
        CloseToolStripButton.Enabled = True
        ' Flushes the queued repaints so the restored toolbar and status bar show at once.
        Application.DoEvents()
    End Sub

End Class
