<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LANLAFENFooterForm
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
        Dim IdfooterLabel As System.Windows.Forms.Label
        Dim RecordTypeLabel As System.Windows.Forms.Label
        Dim ProviderCodeLabel As System.Windows.Forms.Label
        Dim FileReferenceDateLabel As System.Windows.Forms.Label
        Dim Num_RecordsLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LANLAFENFooterForm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.GetProviderCodeButton = New System.Windows.Forms.Button()
        Me.IdfooterTextBox = New System.Windows.Forms.TextBox()
        Me.Lanlafen_footerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_footerDataSet = New SelroZo.lanlafen_footerDataSet()
        Me.RecordTypeTextBox = New System.Windows.Forms.TextBox()
        Me.ProviderCodeTextBox = New System.Windows.Forms.TextBox()
        Me.FileReferenceDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Num_RecordsTextBox = New System.Windows.Forms.TextBox()
        Me.Lanlafen_footerBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Lanlafen_footerBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CloseToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Lanlafen_footerTableAdapter = New SelroZo.lanlafen_footerDataSetTableAdapters.lanlafen_footerTableAdapter()
        Me.TableAdapterManager = New SelroZo.lanlafen_footerDataSetTableAdapters.TableAdapterManager()
        Me.Lanlafen_settings_pcDataSet = New SelroZo.lanlafen_settings_pcDataSet()
        Me.Lanlafen_settingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_settingsTableAdapter = New SelroZo.lanlafen_settings_pcDataSetTableAdapters.lanlafen_settingsTableAdapter()
        Me.TableAdapterManager1 = New SelroZo.lanlafen_settings_pcDataSetTableAdapters.TableAdapterManager()
        IdfooterLabel = New System.Windows.Forms.Label()
        RecordTypeLabel = New System.Windows.Forms.Label()
        ProviderCodeLabel = New System.Windows.Forms.Label()
        FileReferenceDateLabel = New System.Windows.Forms.Label()
        Num_RecordsLabel = New System.Windows.Forms.Label()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.Lanlafen_footerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_footerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_footerBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Lanlafen_footerBindingNavigator.SuspendLayout()
        CType(Me.Lanlafen_settings_pcDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_settingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdfooterLabel
        '
        IdfooterLabel.AutoSize = True
        IdfooterLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdfooterLabel.Location = New System.Drawing.Point(58, 50)
        IdfooterLabel.Name = "IdfooterLabel"
        IdfooterLabel.Size = New System.Drawing.Size(24, 16)
        IdfooterLabel.TabIndex = 0
        IdfooterLabel.Text = "ID:"
        '
        'RecordTypeLabel
        '
        RecordTypeLabel.AutoSize = True
        RecordTypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RecordTypeLabel.Location = New System.Drawing.Point(58, 78)
        RecordTypeLabel.Name = "RecordTypeLabel"
        RecordTypeLabel.Size = New System.Drawing.Size(91, 16)
        RecordTypeLabel.TabIndex = 2
        RecordTypeLabel.Text = "Record Type:"
        '
        'ProviderCodeLabel
        '
        ProviderCodeLabel.AutoSize = True
        ProviderCodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ProviderCodeLabel.Location = New System.Drawing.Point(58, 106)
        ProviderCodeLabel.Name = "ProviderCodeLabel"
        ProviderCodeLabel.Size = New System.Drawing.Size(98, 16)
        ProviderCodeLabel.TabIndex = 4
        ProviderCodeLabel.Text = "Provider Code:"
        '
        'FileReferenceDateLabel
        '
        FileReferenceDateLabel.AutoSize = True
        FileReferenceDateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FileReferenceDateLabel.Location = New System.Drawing.Point(58, 136)
        FileReferenceDateLabel.Name = "FileReferenceDateLabel"
        FileReferenceDateLabel.Size = New System.Drawing.Size(131, 16)
        FileReferenceDateLabel.TabIndex = 6
        FileReferenceDateLabel.Text = "File Reference Date:"
        '
        'Num_RecordsLabel
        '
        Num_RecordsLabel.AutoSize = True
        Num_RecordsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Num_RecordsLabel.Location = New System.Drawing.Point(58, 162)
        Num_RecordsLabel.Name = "Num_RecordsLabel"
        Num_RecordsLabel.Size = New System.Drawing.Size(128, 16)
        Num_RecordsLabel.TabIndex = 8
        Num_RecordsLabel.Text = "Number of Records:"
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
        Me.SplitContainer1.Size = New System.Drawing.Size(681, 355)
        Me.SplitContainer1.SplitterDistance = 51
        Me.SplitContainer1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "LANLAFEN Footer"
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.GetProviderCodeButton)
        Me.SplitContainer2.Panel1.Controls.Add(IdfooterLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.IdfooterTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(RecordTypeLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.RecordTypeTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(ProviderCodeLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ProviderCodeTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(FileReferenceDateLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.FileReferenceDateDateTimePicker)
        Me.SplitContainer2.Panel1.Controls.Add(Num_RecordsLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Num_RecordsTextBox)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Lanlafen_footerBindingNavigator)
        Me.SplitContainer2.Size = New System.Drawing.Size(681, 300)
        Me.SplitContainer2.SplitterDistance = 253
        Me.SplitContainer2.TabIndex = 0
        '
        'GetProviderCodeButton
        '
        Me.GetProviderCodeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetProviderCodeButton.Location = New System.Drawing.Point(433, 101)
        Me.GetProviderCodeButton.Name = "GetProviderCodeButton"
        Me.GetProviderCodeButton.Size = New System.Drawing.Size(181, 27)
        Me.GetProviderCodeButton.TabIndex = 15
        Me.GetProviderCodeButton.Text = "<<  Get Provider Code"
        Me.GetProviderCodeButton.UseVisualStyleBackColor = True
        '
        'IdfooterTextBox
        '
        Me.IdfooterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_footerBindingSource, "idfooter", True))
        Me.IdfooterTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdfooterTextBox.Location = New System.Drawing.Point(209, 47)
        Me.IdfooterTextBox.Name = "IdfooterTextBox"
        Me.IdfooterTextBox.ReadOnly = True
        Me.IdfooterTextBox.Size = New System.Drawing.Size(200, 22)
        Me.IdfooterTextBox.TabIndex = 1
        '
        'Lanlafen_footerBindingSource
        '
        Me.Lanlafen_footerBindingSource.DataMember = "lanlafen_footer"
        Me.Lanlafen_footerBindingSource.DataSource = Me.Lanlafen_footerDataSet
        '
        'Lanlafen_footerDataSet
        '
        Me.Lanlafen_footerDataSet.DataSetName = "lanlafen_footerDataSet"
        Me.Lanlafen_footerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RecordTypeTextBox
        '
        Me.RecordTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_footerBindingSource, "RecordType", True))
        Me.RecordTypeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordTypeTextBox.Location = New System.Drawing.Point(209, 75)
        Me.RecordTypeTextBox.Name = "RecordTypeTextBox"
        Me.RecordTypeTextBox.ReadOnly = True
        Me.RecordTypeTextBox.Size = New System.Drawing.Size(200, 22)
        Me.RecordTypeTextBox.TabIndex = 3
        '
        'ProviderCodeTextBox
        '
        Me.ProviderCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_footerBindingSource, "ProviderCode", True))
        Me.ProviderCodeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProviderCodeTextBox.Location = New System.Drawing.Point(209, 103)
        Me.ProviderCodeTextBox.Name = "ProviderCodeTextBox"
        Me.ProviderCodeTextBox.ReadOnly = True
        Me.ProviderCodeTextBox.Size = New System.Drawing.Size(200, 22)
        Me.ProviderCodeTextBox.TabIndex = 5
        '
        'FileReferenceDateDateTimePicker
        '
        Me.FileReferenceDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Lanlafen_footerBindingSource, "FileReferenceDate", True))
        Me.FileReferenceDateDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileReferenceDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FileReferenceDateDateTimePicker.Location = New System.Drawing.Point(209, 131)
        Me.FileReferenceDateDateTimePicker.Name = "FileReferenceDateDateTimePicker"
        Me.FileReferenceDateDateTimePicker.Size = New System.Drawing.Size(200, 22)
        Me.FileReferenceDateDateTimePicker.TabIndex = 7
        '
        'Num_RecordsTextBox
        '
        Me.Num_RecordsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_footerBindingSource, "Num_Records", True))
        Me.Num_RecordsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num_RecordsTextBox.Location = New System.Drawing.Point(209, 159)
        Me.Num_RecordsTextBox.MaxLength = 8
        Me.Num_RecordsTextBox.Name = "Num_RecordsTextBox"
        Me.Num_RecordsTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Num_RecordsTextBox.TabIndex = 9
        '
        'Lanlafen_footerBindingNavigator
        '
        Me.Lanlafen_footerBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Lanlafen_footerBindingNavigator.BindingSource = Me.Lanlafen_footerBindingSource
        Me.Lanlafen_footerBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Lanlafen_footerBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Lanlafen_footerBindingNavigator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lanlafen_footerBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Lanlafen_footerBindingNavigatorSaveItem, Me.CloseToolStripButton})
        Me.Lanlafen_footerBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Lanlafen_footerBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Lanlafen_footerBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Lanlafen_footerBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Lanlafen_footerBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Lanlafen_footerBindingNavigator.Name = "Lanlafen_footerBindingNavigator"
        Me.Lanlafen_footerBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Lanlafen_footerBindingNavigator.Size = New System.Drawing.Size(679, 41)
        Me.Lanlafen_footerBindingNavigator.TabIndex = 2
        Me.Lanlafen_footerBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 38)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.Visible = False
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
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 38)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.Visible = False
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
        'Lanlafen_footerBindingNavigatorSaveItem
        '
        Me.Lanlafen_footerBindingNavigatorSaveItem.Image = CType(resources.GetObject("Lanlafen_footerBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Lanlafen_footerBindingNavigatorSaveItem.Name = "Lanlafen_footerBindingNavigatorSaveItem"
        Me.Lanlafen_footerBindingNavigatorSaveItem.Size = New System.Drawing.Size(51, 38)
        Me.Lanlafen_footerBindingNavigatorSaveItem.Text = "&Save"
        '
        'CloseToolStripButton
        '
        Me.CloseToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CloseToolStripButton.Image = Global.SelroZo.My.Resources.Resources.application_go
        Me.CloseToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseToolStripButton.Name = "CloseToolStripButton"
        Me.CloseToolStripButton.Size = New System.Drawing.Size(56, 38)
        Me.CloseToolStripButton.Text = "&Close"
        '
        'Lanlafen_footerTableAdapter
        '
        Me.Lanlafen_footerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.lanlafen_footerTableAdapter = Me.Lanlafen_footerTableAdapter
        Me.TableAdapterManager.UpdateOrder = SelroZo.lanlafen_footerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Lanlafen_settings_pcDataSet
        '
        Me.Lanlafen_settings_pcDataSet.DataSetName = "lanlafen_settings_pcDataSet"
        Me.Lanlafen_settings_pcDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_settingsBindingSource
        '
        Me.Lanlafen_settingsBindingSource.DataMember = "lanlafen_settings"
        Me.Lanlafen_settingsBindingSource.DataSource = Me.Lanlafen_settings_pcDataSet
        '
        'Lanlafen_settingsTableAdapter
        '
        Me.Lanlafen_settingsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.lanlafen_settingsTableAdapter = Me.Lanlafen_settingsTableAdapter
        Me.TableAdapterManager1.UpdateOrder = SelroZo.lanlafen_settings_pcDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LANLAFENFooterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(681, 355)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "LANLAFENFooterForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "LANLAFEN Footer"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.Lanlafen_footerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_footerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_footerBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Lanlafen_footerBindingNavigator.ResumeLayout(False)
        Me.Lanlafen_footerBindingNavigator.PerformLayout()
        CType(Me.Lanlafen_settings_pcDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_settingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Lanlafen_footerDataSet As SelroZo.lanlafen_footerDataSet
    Friend WithEvents Lanlafen_footerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_footerTableAdapter As SelroZo.lanlafen_footerDataSetTableAdapters.lanlafen_footerTableAdapter
    Friend WithEvents TableAdapterManager As SelroZo.lanlafen_footerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Lanlafen_footerBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Lanlafen_footerBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdfooterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RecordTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProviderCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FileReferenceDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Num_RecordsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloseToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GetProviderCodeButton As System.Windows.Forms.Button
    Friend WithEvents Lanlafen_settings_pcDataSet As SelroZo.lanlafen_settings_pcDataSet
    Friend WithEvents Lanlafen_settingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_settingsTableAdapter As SelroZo.lanlafen_settings_pcDataSetTableAdapters.lanlafen_settingsTableAdapter
    Friend WithEvents TableAdapterManager1 As SelroZo.lanlafen_settings_pcDataSetTableAdapters.TableAdapterManager
End Class
