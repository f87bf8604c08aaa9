<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupLoanTypesNewDialog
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupLoanTypesNewDialog))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Label1 = New System.Windows.Forms.Label
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Lanlafen_loantypesDataGridView = New System.Windows.Forms.DataGridView
        Me.LoanTypeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CIInstConTypeLookupDataSet = New SelroZo.CIInstConTypeLookupDataSet
        Me.Lanlafen_loantypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SetupLoanTypesNewDataSet = New SelroZo.SetupLoanTypesNewDataSet
        Me.Lanlafen_loantypesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.LoadCoopLoansToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Lanlafen_loantypesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.CloseToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Lanlafen_loantypesTableAdapter = New SelroZo.SetupLoanTypesNewDataSetTableAdapters.lanlafen_loantypesTableAdapter
        Me.TableAdapterManager = New SelroZo.SetupLoanTypesNewDataSetTableAdapters.TableAdapterManager
        Me.Lanlafen_ci_installmentcontracttypeTableAdapter = New SelroZo.CIInstConTypeLookupDataSetTableAdapters.lanlafen_ci_installmentcontracttypeTableAdapter
        Me.gl4_code = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.Lanlafen_loantypesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoanTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CIInstConTypeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_loantypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SetupLoanTypesNewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_loantypesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Lanlafen_loantypesBindingNavigator.SuspendLayout()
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
        Me.SplitContainer1.Size = New System.Drawing.Size(643, 454)
        Me.SplitContainer1.SplitterDistance = 51
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(273, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Setup Coop Loan Types"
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
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.Controls.Add(Me.Lanlafen_loantypesDataGridView)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Lanlafen_loantypesBindingNavigator)
        Me.SplitContainer2.Size = New System.Drawing.Size(643, 402)
        Me.SplitContainer2.SplitterDistance = 352
        Me.SplitContainer2.SplitterWidth = 1
        Me.SplitContainer2.TabIndex = 0
        '
        'Lanlafen_loantypesDataGridView
        '
        Me.Lanlafen_loantypesDataGridView.AllowUserToAddRows = False
        Me.Lanlafen_loantypesDataGridView.AllowUserToDeleteRows = False
        Me.Lanlafen_loantypesDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Lanlafen_loantypesDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Lanlafen_loantypesDataGridView.AutoGenerateColumns = False
        Me.Lanlafen_loantypesDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.Lanlafen_loantypesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lanlafen_loantypesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Lanlafen_loantypesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Lanlafen_loantypesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.gl4_code, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.Lanlafen_loantypesDataGridView.DataSource = Me.Lanlafen_loantypesBindingSource
        Me.Lanlafen_loantypesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lanlafen_loantypesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Lanlafen_loantypesDataGridView.Name = "Lanlafen_loantypesDataGridView"
        Me.Lanlafen_loantypesDataGridView.Size = New System.Drawing.Size(641, 350)
        Me.Lanlafen_loantypesDataGridView.TabIndex = 0
        '
        'LoanTypeLookupBindingSource
        '
        Me.LoanTypeLookupBindingSource.DataMember = "lanlafen_ci_installmentcontracttype"
        Me.LoanTypeLookupBindingSource.DataSource = Me.CIInstConTypeLookupDataSet
        '
        'CIInstConTypeLookupDataSet
        '
        Me.CIInstConTypeLookupDataSet.DataSetName = "CIInstConTypeLookupDataSet"
        Me.CIInstConTypeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_loantypesBindingSource
        '
        Me.Lanlafen_loantypesBindingSource.DataMember = "lanlafen_loantypes"
        Me.Lanlafen_loantypesBindingSource.DataSource = Me.SetupLoanTypesNewDataSet
        '
        'SetupLoanTypesNewDataSet
        '
        Me.SetupLoanTypesNewDataSet.DataSetName = "SetupLoanTypesNewDataSet"
        Me.SetupLoanTypesNewDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_loantypesBindingNavigator
        '
        Me.Lanlafen_loantypesBindingNavigator.AddNewItem = Nothing
        Me.Lanlafen_loantypesBindingNavigator.BindingSource = Me.Lanlafen_loantypesBindingSource
        Me.Lanlafen_loantypesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Lanlafen_loantypesBindingNavigator.DeleteItem = Nothing
        Me.Lanlafen_loantypesBindingNavigator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lanlafen_loantypesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.LoadCoopLoansToolStripButton, Me.ToolStripSeparator1, Me.Lanlafen_loantypesBindingNavigatorSaveItem, Me.CloseToolStripButton})
        Me.Lanlafen_loantypesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Lanlafen_loantypesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Lanlafen_loantypesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Lanlafen_loantypesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Lanlafen_loantypesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Lanlafen_loantypesBindingNavigator.Name = "Lanlafen_loantypesBindingNavigator"
        Me.Lanlafen_loantypesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Lanlafen_loantypesBindingNavigator.Size = New System.Drawing.Size(641, 47)
        Me.Lanlafen_loantypesBindingNavigator.TabIndex = 2
        Me.Lanlafen_loantypesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 44)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 44)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 44)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 47)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 47)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 44)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 44)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 47)
        '
        'LoadCoopLoansToolStripButton
        '
        Me.LoadCoopLoansToolStripButton.Image = My.Resources.Resources.page_refresh
        Me.LoadCoopLoansToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.LoadCoopLoansToolStripButton.Name = "LoadCoopLoansToolStripButton"
        Me.LoadCoopLoansToolStripButton.Size = New System.Drawing.Size(119, 44)
        Me.LoadCoopLoansToolStripButton.Text = "Load Coop Loans"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 47)
        '
        'Lanlafen_loantypesBindingNavigatorSaveItem
        '
        Me.Lanlafen_loantypesBindingNavigatorSaveItem.Image = CType(resources.GetObject("Lanlafen_loantypesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Lanlafen_loantypesBindingNavigatorSaveItem.Name = "Lanlafen_loantypesBindingNavigatorSaveItem"
        Me.Lanlafen_loantypesBindingNavigatorSaveItem.Size = New System.Drawing.Size(51, 44)
        Me.Lanlafen_loantypesBindingNavigatorSaveItem.Text = "&Save"
        '
        'CloseToolStripButton
        '
        Me.CloseToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CloseToolStripButton.Image = My.Resources.Resources.application_go
        Me.CloseToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseToolStripButton.Name = "CloseToolStripButton"
        Me.CloseToolStripButton.Size = New System.Drawing.Size(56, 44)
        Me.CloseToolStripButton.Text = "&Close"
        '
        'Lanlafen_loantypesTableAdapter
        '
        Me.Lanlafen_loantypesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.lanlafen_loantypesTableAdapter = Me.Lanlafen_loantypesTableAdapter
        Me.TableAdapterManager.UpdateOrder = SelroZo.SetupLoanTypesNewDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Lanlafen_ci_installmentcontracttypeTableAdapter
        '
        Me.Lanlafen_ci_installmentcontracttypeTableAdapter.ClearBeforeFill = True
        '
        'gl4_code
        '
        Me.gl4_code.DataPropertyName = "gl4_code"
        Me.gl4_code.HeaderText = "Account Code"
        Me.gl4_code.Name = "gl4_code"
        Me.gl4_code.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "glshortname"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Loan Account Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "idinstallmentcontracttype"
        Me.DataGridViewTextBoxColumn4.DataSource = Me.LoanTypeLookupBindingSource
        Me.DataGridViewTextBoxColumn4.DisplayMember = "desc_instcontype"
        Me.DataGridViewTextBoxColumn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn4.HeaderText = "LANLAFEN Loan Type"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn4.ValueMember = "idinstallmentcontracttype"
        '
        'SetupLoanTypesNewDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 454)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetupLoanTypesNewDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Setup Loan Types"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.Lanlafen_loantypesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoanTypeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CIInstConTypeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_loantypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SetupLoanTypesNewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_loantypesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Lanlafen_loantypesBindingNavigator.ResumeLayout(False)
        Me.Lanlafen_loantypesBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SetupLoanTypesNewDataSet As SelroZo.SetupLoanTypesNewDataSet
    Friend WithEvents Lanlafen_loantypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_loantypesTableAdapter As SelroZo.SetupLoanTypesNewDataSetTableAdapters.lanlafen_loantypesTableAdapter
    Friend WithEvents TableAdapterManager As SelroZo.SetupLoanTypesNewDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Lanlafen_loantypesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Lanlafen_loantypesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lanlafen_loantypesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CloseToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LoanTypeLookupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CIInstConTypeLookupDataSet As SelroZo.CIInstConTypeLookupDataSet
    Friend WithEvents Lanlafen_ci_installmentcontracttypeTableAdapter As SelroZo.CIInstConTypeLookupDataSetTableAdapters.lanlafen_ci_installmentcontracttypeTableAdapter
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LoadCoopLoansToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents gl4_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewComboBoxColumn

End Class
