' Shows a credit report for one individual chosen from a combo box, using a local RDLC report that
' sits beside the executable. On load the lookup dataset fills the combo box list, and the report
' dataset is filled with the argument 0. Generating refills the report dataset with the chosen
' row's idindividual, then refreshes the viewer. The combo box's selected index drives the lookup
' binding source position, which generation reads.
Imports Microsoft.Reporting
Imports Microsoft.Reporting.WinForms

Public Class ViewCreditReportForm

    Private Sub ViewCreditReportForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Lanlafen_individualTableAdapter1.Fill(Me.LANLAFENIndividualDataSet.lanlafen_individual, 0)
        Me.Lanlafen_individualTableAdapter.Fill(Me.LANLAFENIndividualLookupDataSet.lanlafen_individual)

        Application.DoEvents()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter is routed to the generate handler, so the same empty-selection guard applies
            ' to keyboard use.
            GenerateReportButton_Click(sender, e)
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Generate reads LANLAFENIndivLookupBindingSource.Current rather than the combo box, so the
        ' binding position must follow the selected index.
        LANLAFENIndivLookupBindingSource.Position = ComboBox1.SelectedIndex
    End Sub
    Private Sub ViewCreditReportForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Clearing the selection after the form is shown means no individual is preselected, and
        ' Generate does nothing until the user picks one.
        ComboBox1.SelectedIndex = -1
        ComboBox1.Focus()
        Application.DoEvents()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Reloads both datasets and sets the report data back to the argument 0 used at load.
        Me.Lanlafen_individualTableAdapter.Fill(Me.LANLAFENIndividualLookupDataSet.lanlafen_individual)
        Me.Lanlafen_individualTableAdapter1.Fill(Me.LANLAFENIndividualDataSet.lanlafen_individual, 0)
    End Sub

    Private Sub GenerateReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateReportButton.Click
        If ComboBox1.SelectedIndex = -1 Then
            ComboBox1.Focus()
            Exit Sub
        End If

        Me.ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\CreditReport.rdlc"
        ' The cast depends on the binding source position having been synced from the combo box.
        Dim SelIndivRow As LANLAFENIndividualLookupDataSet.lanlafen_individualRow = DirectCast(DirectCast(LANLAFENIndivLookupBindingSource.Current, System.Data.DataRowView).Row, LANLAFENIndividualLookupDataSet.lanlafen_individualRow)
        ' The refill comes before RefreshReport so that the report renders the newly selected
        ' individual's rows.
        Me.Lanlafen_individualTableAdapter1.Fill(Me.LANLAFENIndividualDataSet.lanlafen_individual, SelIndivRow.idindividual)

        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = ZoomMode.Percent
        ReportViewer1.ZoomPercent = 100

        ReportViewer1.RefreshReport()
        Application.DoEvents()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted

    End Sub


End Class
