<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NegativeEventsForm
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NegativeEventsForm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.BranchCodeLabel = New System.Windows.Forms.Label()
        Me.ProviderCodeLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Lanlafen_negaeventsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.NESITLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NESubjInfoTypeLookupDataSet = New SelroZo.NESubjInfoTypeLookupDataSet()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.NEEvtStatLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NEEventStatusLookupDataSet = New SelroZo.NEEventStatusLookupDataSet()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lanlafen_negaeventsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NegativeEventsDataSet = New SelroZo.NegativeEventsDataSet()
        Me.Lanlafen_negaeventsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Lanlafen_negaeventsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CloseToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetBranchToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetProvCodeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Lanlafen_negaeventsTableAdapter = New SelroZo.NegativeEventsDataSetTableAdapters.lanlafen_negaeventsTableAdapter()
        Me.TableAdapterManager = New SelroZo.NegativeEventsDataSetTableAdapters.TableAdapterManager()
        Me.SelProviderCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_settings_pcDataSet = New SelroZo.lanlafen_settings_pcDataSet()
        Me.Lanlafen_settingsTableAdapter = New SelroZo.lanlafen_settings_pcDataSetTableAdapters.lanlafen_settingsTableAdapter()
        Me.BranchCodeLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchCodeLookupDataSet = New SelroZo.BranchCodeLookupDataSet()
        Me.Lanlafen_branch_codesTableAdapter = New SelroZo.BranchCodeLookupDataSetTableAdapters.lanlafen_branch_codesTableAdapter()
        Me.Lanlafen_ne_subjectinfotypeTableAdapter = New SelroZo.NESubjInfoTypeLookupDataSetTableAdapters.lanlafen_ne_subjectinfotypeTableAdapter()
        Me.Lanlafen_ne_eventstatusTableAdapter = New SelroZo.NEEventStatusLookupDataSetTableAdapters.lanlafen_ne_eventstatusTableAdapter()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.Lanlafen_negaeventsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NESITLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NESubjInfoTypeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NEEvtStatLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NEEventStatusLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_negaeventsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NegativeEventsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_negaeventsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Lanlafen_negaeventsBindingNavigator.SuspendLayout()
        CType(Me.SelProviderCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_settings_pcDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchCodeLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchCodeLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.BranchCodeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ProviderCodeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(883, 444)
        Me.SplitContainer1.SplitterDistance = 51
        Me.SplitContainer1.TabIndex = 1
        '
        'BranchCodeLabel
        '
        Me.BranchCodeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BranchCodeLabel.AutoSize = True
        Me.BranchCodeLabel.Location = New System.Drawing.Point(696, 18)
        Me.BranchCodeLabel.Name = "BranchCodeLabel"
        Me.BranchCodeLabel.Size = New System.Drawing.Size(72, 13)
        Me.BranchCodeLabel.TabIndex = 3
        Me.BranchCodeLabel.Text = "Branch Code:"
        '
        'ProviderCodeLabel
        '
        Me.ProviderCodeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProviderCodeLabel.AutoSize = True
        Me.ProviderCodeLabel.Location = New System.Drawing.Point(502, 18)
        Me.ProviderCodeLabel.Name = "ProviderCodeLabel"
        Me.ProviderCodeLabel.Size = New System.Drawing.Size(77, 13)
        Me.ProviderCodeLabel.TabIndex = 2
        Me.ProviderCodeLabel.Text = "Provider Code:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(241, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "NE - Negative Events"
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.Lanlafen_negaeventsDataGridView)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Lanlafen_negaeventsBindingNavigator)
        Me.SplitContainer2.Size = New System.Drawing.Size(883, 389)
        Me.SplitContainer2.SplitterDistance = 342
        Me.SplitContainer2.TabIndex = 0
        '
        'Lanlafen_negaeventsDataGridView
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Lanlafen_negaeventsDataGridView.AllowUserToAddRows = False
        Me.Lanlafen_negaeventsDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Lanlafen_negaeventsDataGridView.AutoGenerateColumns = False
        Me.Lanlafen_negaeventsDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.Lanlafen_negaeventsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lanlafen_negaeventsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Lanlafen_negaeventsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Lanlafen_negaeventsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.Lanlafen_negaeventsDataGridView.DataSource = Me.Lanlafen_negaeventsBindingSource
        Me.Lanlafen_negaeventsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lanlafen_negaeventsDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Lanlafen_negaeventsDataGridView.MultiSelect = False
        Me.Lanlafen_negaeventsDataGridView.Name = "Lanlafen_negaeventsDataGridView"
        Me.Lanlafen_negaeventsDataGridView.Size = New System.Drawing.Size(881, 340)
        Me.Lanlafen_negaeventsDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idnegaevents"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Record ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "RecordType"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Record Type"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ProviderCode"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Provider Code"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 8
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "BranchCode"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Branch Code"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "NegEvRefDate"
        Me.DataGridViewTextBoxColumn5.HeaderText = "NE Reference Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ProviderSubjectNo"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Provider Subject No."
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 38
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 150
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "idsubjectinfotype"
        Me.DataGridViewTextBoxColumn7.DataSource = Me.NESITLookupBindingSource
        Me.DataGridViewTextBoxColumn7.DisplayMember = "desc_subjectinfotype"
        Me.DataGridViewTextBoxColumn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn7.HeaderText = "Subject Info. Type"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn7.ValueMember = "idsubjectinfotype"
        Me.DataGridViewTextBoxColumn7.Width = 150
        '
        'NESITLookupBindingSource
        '
        Me.NESITLookupBindingSource.DataMember = "lanlafen_ne_subjectinfotype"
        Me.NESITLookupBindingSource.DataSource = Me.NESubjInfoTypeLookupDataSet
        '
        'NESubjInfoTypeLookupDataSet
        '
        Me.NESubjInfoTypeLookupDataSet.DataSetName = "NESubjInfoTypeLookupDataSet"
        Me.NESubjInfoTypeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "EventDetail"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Event Detail"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 400
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "EventDate"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Event Date"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ideventstatus"
        Me.DataGridViewTextBoxColumn10.DataSource = Me.NEEvtStatLookupBindingSource
        Me.DataGridViewTextBoxColumn10.DisplayMember = "desc_eventstatus"
        Me.DataGridViewTextBoxColumn10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn10.HeaderText = "Event Status"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn10.ValueMember = "ideventstatus"
        Me.DataGridViewTextBoxColumn10.Width = 150
        '
        'NEEvtStatLookupBindingSource
        '
        Me.NEEvtStatLookupBindingSource.DataMember = "lanlafen_ne_eventstatus"
        Me.NEEvtStatLookupBindingSource.DataSource = Me.NEEventStatusLookupDataSet
        '
        'NEEventStatusLookupDataSet
        '
        Me.NEEventStatusLookupDataSet.DataSetName = "NEEventStatusLookupDataSet"
        Me.NEEventStatusLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "EventStatusDate"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Event Status Date"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'Lanlafen_negaeventsBindingSource
        '
        Me.Lanlafen_negaeventsBindingSource.DataMember = "lanlafen_negaevents"
        Me.Lanlafen_negaeventsBindingSource.DataSource = Me.NegativeEventsDataSet
        '
        'NegativeEventsDataSet
        '
        Me.NegativeEventsDataSet.DataSetName = "NegativeEventsDataSet"
        Me.NegativeEventsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_negaeventsBindingNavigator
        '
        Me.Lanlafen_negaeventsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Lanlafen_negaeventsBindingNavigator.BindingSource = Me.Lanlafen_negaeventsBindingSource
        Me.Lanlafen_negaeventsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Lanlafen_negaeventsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Lanlafen_negaeventsBindingNavigator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lanlafen_negaeventsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Lanlafen_negaeventsBindingNavigatorSaveItem, Me.CloseToolStripButton, Me.ToolStripSeparator1, Me.SelBranchToolStripButton, Me.ToolStripSeparator2, Me.SetBranchToolStripButton, Me.ToolStripSeparator3, Me.SetProvCodeToolStripButton})
        Me.Lanlafen_negaeventsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Lanlafen_negaeventsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Lanlafen_negaeventsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Lanlafen_negaeventsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Lanlafen_negaeventsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Lanlafen_negaeventsBindingNavigator.Name = "Lanlafen_negaeventsBindingNavigator"
        Me.Lanlafen_negaeventsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Lanlafen_negaeventsBindingNavigator.Size = New System.Drawing.Size(881, 41)
        Me.Lanlafen_negaeventsBindingNavigator.TabIndex = 2
        Me.Lanlafen_negaeventsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(49, 38)
        Me.BindingNavigatorAddNewItem.Text = "&Add"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 38)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(60, 38)
        Me.BindingNavigatorDeleteItem.Text = "&Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 38)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 38)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 41)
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
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 41)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 38)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 38)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 41)
        '
        'Lanlafen_negaeventsBindingNavigatorSaveItem
        '
        Me.Lanlafen_negaeventsBindingNavigatorSaveItem.Image = CType(resources.GetObject("Lanlafen_negaeventsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Lanlafen_negaeventsBindingNavigatorSaveItem.Name = "Lanlafen_negaeventsBindingNavigatorSaveItem"
        Me.Lanlafen_negaeventsBindingNavigatorSaveItem.Size = New System.Drawing.Size(51, 38)
        Me.Lanlafen_negaeventsBindingNavigatorSaveItem.Text = "&Save"
        '
        'CloseToolStripButton
        '
        Me.CloseToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CloseToolStripButton.Image = My.Resources.Resources.application_go
        Me.CloseToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseToolStripButton.Name = "CloseToolStripButton"
        Me.CloseToolStripButton.Size = New System.Drawing.Size(56, 38)
        Me.CloseToolStripButton.Text = "&Close"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 41)
        '
        'SelBranchToolStripButton
        '
        Me.SelBranchToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.SelBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SelBranchToolStripButton.Image = CType(resources.GetObject("SelBranchToolStripButton.Image"), System.Drawing.Image)
        Me.SelBranchToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SelBranchToolStripButton.Name = "SelBranchToolStripButton"
        Me.SelBranchToolStripButton.Size = New System.Drawing.Size(82, 38)
        Me.SelBranchToolStripButton.Text = "Select &Branch"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 41)
        '
        'SetBranchToolStripButton
        '
        Me.SetBranchToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.SetBranchToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SetBranchToolStripButton.Image = CType(resources.GetObject("SetBranchToolStripButton.Image"), System.Drawing.Image)
        Me.SetBranchToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SetBranchToolStripButton.Name = "SetBranchToolStripButton"
        Me.SetBranchToolStripButton.Size = New System.Drawing.Size(98, 38)
        Me.SetBranchToolStripButton.Text = "Set Branch Code"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 41)
        '
        'SetProvCodeToolStripButton
        '
        Me.SetProvCodeToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.SetProvCodeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SetProvCodeToolStripButton.Image = CType(resources.GetObject("SetProvCodeToolStripButton.Image"), System.Drawing.Image)
        Me.SetProvCodeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SetProvCodeToolStripButton.Name = "SetProvCodeToolStripButton"
        Me.SetProvCodeToolStripButton.Size = New System.Drawing.Size(105, 38)
        Me.SetProvCodeToolStripButton.Text = "Set Provider Code"
        '
        'Lanlafen_negaeventsTableAdapter
        '
        Me.Lanlafen_negaeventsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.lanlafen_negaeventsTableAdapter = Me.Lanlafen_negaeventsTableAdapter
        Me.TableAdapterManager.UpdateOrder = SelroZo.NegativeEventsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SelProviderCodeBindingSource
        '
        Me.SelProviderCodeBindingSource.DataMember = "lanlafen_settings"
        Me.SelProviderCodeBindingSource.DataSource = Me.Lanlafen_settings_pcDataSet
        '
        'Lanlafen_settings_pcDataSet
        '
        Me.Lanlafen_settings_pcDataSet.DataSetName = "lanlafen_settings_pcDataSet"
        Me.Lanlafen_settings_pcDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_settingsTableAdapter
        '
        Me.Lanlafen_settingsTableAdapter.ClearBeforeFill = True
        '
        'BranchCodeLookupBindingSource
        '
        Me.BranchCodeLookupBindingSource.DataMember = "lanlafen_branch_codes"
        Me.BranchCodeLookupBindingSource.DataSource = Me.BranchCodeLookupDataSet
        '
        'BranchCodeLookupDataSet
        '
        Me.BranchCodeLookupDataSet.DataSetName = "BranchCodeLookupDataSet"
        Me.BranchCodeLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_branch_codesTableAdapter
        '
        Me.Lanlafen_branch_codesTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_ne_subjectinfotypeTableAdapter
        '
        Me.Lanlafen_ne_subjectinfotypeTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_ne_eventstatusTableAdapter
        '
        Me.Lanlafen_ne_eventstatusTableAdapter.ClearBeforeFill = True
        '
        'NegativeEventsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(883, 444)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "NegativeEventsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Negative Events"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.Lanlafen_negaeventsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NESITLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NESubjInfoTypeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NEEvtStatLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NEEventStatusLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_negaeventsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NegativeEventsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_negaeventsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Lanlafen_negaeventsBindingNavigator.ResumeLayout(False)
        Me.Lanlafen_negaeventsBindingNavigator.PerformLayout()
        CType(Me.SelProviderCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_settings_pcDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchCodeLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchCodeLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents NegativeEventsDataSet As SelroZo.NegativeEventsDataSet
    Friend WithEvents Lanlafen_negaeventsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_negaeventsTableAdapter As SelroZo.NegativeEventsDataSetTableAdapters.lanlafen_negaeventsTableAdapter
    Friend WithEvents TableAdapterManager As SelroZo.NegativeEventsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Lanlafen_negaeventsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Lanlafen_negaeventsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lanlafen_negaeventsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CloseToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ProviderCodeLabel As System.Windows.Forms.Label
    Friend WithEvents BranchCodeLabel As System.Windows.Forms.Label
    Friend WithEvents SelProviderCodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_settings_pcDataSet As SelroZo.lanlafen_settings_pcDataSet
    Friend WithEvents Lanlafen_settingsTableAdapter As SelroZo.lanlafen_settings_pcDataSetTableAdapters.lanlafen_settingsTableAdapter
    Friend WithEvents BranchCodeLookupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BranchCodeLookupDataSet As SelroZo.BranchCodeLookupDataSet
    Friend WithEvents Lanlafen_branch_codesTableAdapter As SelroZo.BranchCodeLookupDataSetTableAdapters.lanlafen_branch_codesTableAdapter
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelBranchToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetBranchToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetProvCodeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NESITLookupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NESubjInfoTypeLookupDataSet As SelroZo.NESubjInfoTypeLookupDataSet
    Friend WithEvents Lanlafen_ne_subjectinfotypeTableAdapter As SelroZo.NESubjInfoTypeLookupDataSetTableAdapters.lanlafen_ne_subjectinfotypeTableAdapter
    Friend WithEvents NEEvtStatLookupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NEEventStatusLookupDataSet As SelroZo.NEEventStatusLookupDataSet
    Friend WithEvents Lanlafen_ne_eventstatusTableAdapter As SelroZo.NEEventStatusLookupDataSetTableAdapters.lanlafen_ne_eventstatusTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
