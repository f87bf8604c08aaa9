<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelBranchCodeDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Label1 = New System.Windows.Forms.Label
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Lanlafen_branchcodesDataSet = New SelroZo.lanlafen_branchcodesDataSet
        Me.Lanlafen_branch_codesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_branch_codesTableAdapter = New SelroZo.lanlafen_branchcodesDataSetTableAdapters.lanlafen_branch_codesTableAdapter
        Me.TableAdapterManager = New SelroZo.lanlafen_branchcodesDataSetTableAdapters.TableAdapterManager
        Me.BranchcodeTextBox = New System.Windows.Forms.TextBox
        Me.IdbranchTextBox = New System.Windows.Forms.TextBox
        Me.SaveSelectButton = New System.Windows.Forms.Button
        Me.CloseButton = New System.Windows.Forms.Button
        Me.SelNoneButton = New System.Windows.Forms.Button
        Dim BranchcodeLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim IdbranchLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.Lanlafen_branchcodesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_branch_codesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(532, 324)
        Me.SplitContainer1.SplitterDistance = 51
        Me.SplitContainer1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(227, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select Branch Code"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(IdbranchLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.IdbranchTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(BranchcodeLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.BranchcodeTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SelNoneButton)
        Me.SplitContainer2.Panel2.Controls.Add(Me.CloseButton)
        Me.SplitContainer2.Panel2.Controls.Add(Me.SaveSelectButton)
        Me.SplitContainer2.Size = New System.Drawing.Size(532, 269)
        Me.SplitContainer2.SplitterDistance = 222
        Me.SplitContainer2.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(60, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Select Branch:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.Lanlafen_branch_codesBindingSource
        Me.ComboBox1.DisplayMember = "branchname"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(165, 57)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(306, 21)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.ValueMember = "idbranch"
        '
        'Lanlafen_branchcodesDataSet
        '
        Me.Lanlafen_branchcodesDataSet.DataSetName = "lanlafen_branchcodesDataSet"
        Me.Lanlafen_branchcodesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_branch_codesBindingSource
        '
        Me.Lanlafen_branch_codesBindingSource.DataMember = "lanlafen_branch_codes"
        Me.Lanlafen_branch_codesBindingSource.DataSource = Me.Lanlafen_branchcodesDataSet
        '
        'Lanlafen_branch_codesTableAdapter
        '
        Me.Lanlafen_branch_codesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.lanlafen_branch_codesTableAdapter = Me.Lanlafen_branch_codesTableAdapter
        Me.TableAdapterManager.UpdateOrder = SelroZo.lanlafen_branchcodesDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BranchcodeLabel
        '
        BranchcodeLabel.AutoSize = True
        BranchcodeLabel.Location = New System.Drawing.Point(65, 116)
        BranchcodeLabel.Name = "BranchcodeLabel"
        BranchcodeLabel.Size = New System.Drawing.Size(72, 13)
        BranchcodeLabel.TabIndex = 2
        BranchcodeLabel.Text = "Branch Code:"
        '
        'BranchcodeTextBox
        '
        Me.BranchcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_branch_codesBindingSource, "branchcode", True))
        Me.BranchcodeTextBox.Location = New System.Drawing.Point(165, 113)
        Me.BranchcodeTextBox.Name = "BranchcodeTextBox"
        Me.BranchcodeTextBox.Size = New System.Drawing.Size(124, 20)
        Me.BranchcodeTextBox.TabIndex = 3
        '
        'IdbranchLabel
        '
        IdbranchLabel.AutoSize = True
        IdbranchLabel.Location = New System.Drawing.Point(65, 157)
        IdbranchLabel.Name = "IdbranchLabel"
        IdbranchLabel.Size = New System.Drawing.Size(51, 13)
        IdbranchLabel.TabIndex = 4
        IdbranchLabel.Text = "idbranch:"
        IdbranchLabel.Visible = False
        '
        'IdbranchTextBox
        '
        Me.IdbranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_branch_codesBindingSource, "idbranch", True))
        Me.IdbranchTextBox.Location = New System.Drawing.Point(165, 150)
        Me.IdbranchTextBox.Name = "IdbranchTextBox"
        Me.IdbranchTextBox.Size = New System.Drawing.Size(124, 20)
        Me.IdbranchTextBox.TabIndex = 5
        Me.IdbranchTextBox.Visible = False
        '
        'SaveSelectButton
        '
        Me.SaveSelectButton.Location = New System.Drawing.Point(307, 6)
        Me.SaveSelectButton.Name = "SaveSelectButton"
        Me.SaveSelectButton.Size = New System.Drawing.Size(120, 27)
        Me.SaveSelectButton.TabIndex = 0
        Me.SaveSelectButton.Text = "&Save Selection"
        Me.SaveSelectButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(444, 6)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 27)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "&Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'SelNoneButton
        '
        Me.SelNoneButton.Location = New System.Drawing.Point(17, 6)
        Me.SelNoneButton.Name = "SelNoneButton"
        Me.SelNoneButton.Size = New System.Drawing.Size(99, 27)
        Me.SelNoneButton.TabIndex = 2
        Me.SelNoneButton.Text = "Select None"
        Me.SelNoneButton.UseVisualStyleBackColor = True
        '
        'SelBranchCodeDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(532, 324)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SelBranchCodeDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Branch Code"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.Lanlafen_branchcodesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_branch_codesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lanlafen_branchcodesDataSet As SelroZo.lanlafen_branchcodesDataSet
    Friend WithEvents Lanlafen_branch_codesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_branch_codesTableAdapter As SelroZo.lanlafen_branchcodesDataSetTableAdapters.lanlafen_branch_codesTableAdapter
    Friend WithEvents TableAdapterManager As SelroZo.lanlafen_branchcodesDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BranchcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdbranchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents SaveSelectButton As System.Windows.Forms.Button
    Friend WithEvents SelNoneButton As System.Windows.Forms.Button
End Class
