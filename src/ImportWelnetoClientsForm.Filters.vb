' Reloads the dataset's client table whenever either filter checkbox changes, choosing one of four
' table-adapter fill queries from the pair of checkbox states and setting the heading label to
' describe the result. Both handlers repeat the same four-way decision, so the shown data depends
' only on the final state of the two boxes, not on which one was toggled.
Partial Public Class ImportWelnetoClientsForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads both checkboxes rather than just the sender, so turning "active only" on while "loans
    ''' only" is already checked runs FillByActiveWithLoansOnly.
    ''' </summary>
    Private Sub ActiveClientsOnlyCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActiveClientsOnlyCheckBox.CheckedChanged

        If ActiveClientsOnlyCheckBox.Checked = True And ClientsWithLoansOnlyCheckBox.Checked = True Then
            ClientTableAdapter.FillByActiveWithLoansOnly(WelnetoClientsDataSet.client)
            Label1.Text = "Import Welneto Clients - Active and with Loans Only"
        ElseIf ActiveClientsOnlyCheckBox.Checked = True And ClientsWithLoansOnlyCheckBox.Checked = False Then
            ClientTableAdapter.FillByActiveClientsOnly(WelnetoClientsDataSet.client)
            Label1.Text = "Import Welneto Clients - Active Only"
        ElseIf ActiveClientsOnlyCheckBox.Checked = False And ClientsWithLoansOnlyCheckBox.Checked = True Then
            ClientTableAdapter.FillByClientsWithLoans(WelnetoClientsDataSet.client)
            Label1.Text = "Import Welneto Clients - with Loans Only"
        Else
            ' Reached only when both boxes are cleared, restoring the unfiltered client list.
            ClientTableAdapter.Fill(WelnetoClientsDataSet.client)
            Label1.Text = "Import Welneto Clients - All Clients"
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the other handler branch for branch; a change to one decision table must be copied
    ''' here, or the grid and label will disagree depending on which box was clicked.
    ''' </summary>
    Private Sub ClientsWithLoansOnlyCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientsWithLoansOnlyCheckBox.CheckedChanged

        If ActiveClientsOnlyCheckBox.Checked = True And ClientsWithLoansOnlyCheckBox.Checked = True Then
            ClientTableAdapter.FillByActiveWithLoansOnly(WelnetoClientsDataSet.client)
            Label1.Text = "Import Welneto Clients - Active and with Loans Only"
        ElseIf ActiveClientsOnlyCheckBox.Checked = True And ClientsWithLoansOnlyCheckBox.Checked = False Then
            ClientTableAdapter.FillByActiveClientsOnly(WelnetoClientsDataSet.client)
            Label1.Text = "Import Welneto Clients - Active Only"
        ElseIf ActiveClientsOnlyCheckBox.Checked = False And ClientsWithLoansOnlyCheckBox.Checked = True Then
            ClientTableAdapter.FillByClientsWithLoans(WelnetoClientsDataSet.client)
            Label1.Text = "Import Welneto Clients - with Loans Only"
        Else
            ClientTableAdapter.Fill(WelnetoClientsDataSet.client)
            Label1.Text = "Import Welneto Clients - All Clients"
        End If
    End Sub
End Class
