''' <summary>
''' Loads the branch-code table when the form opens, lets the user pick or clear a code, and exposes
''' the result through CurrentBranchCode. Saving copies the text box into the backing field and
''' closes with OK. Clearing empties the combo, text box and field but leaves the dialog open.
''' Closing leaves the field untouched.
''' </summary>
Public Class SelBranchCodeDialog
    Private strBranchCode As String

    Public Property CurrentBranchCode() As String
        Get
            Return strBranchCode
        End Get
        Set(ByVal value As String)
            strBranchCode = value
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SplitContainer2_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Panel1.Paint

    End Sub

    Private Sub SelBranchCodeDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill runs on every Load, so each time the dialog opens the table is reloaded.
        Me.Lanlafen_branch_codesTableAdapter.Fill(Me.Lanlafen_branchcodesDataSet.lanlafen_branch_codes)

    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub SaveSelectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSelectButton.Click
        ' The value comes from the text box rather than ComboBox1, so whatever the box holds is
        ' what gets returned.
        strBranchCode = BranchcodeTextBox.Text
        ' OK is what tells a caller that CurrentBranchCode holds a saved choice; CloseButton does
        ' not set it.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub SelNoneButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelNoneButton.Click
        ' An index of -1 deselects every item, so nothing stays highlighted.
        ComboBox1.SelectedIndex = -1
        BranchcodeTextBox.Text = ""
        strBranchCode = ""
    End Sub
End Class
