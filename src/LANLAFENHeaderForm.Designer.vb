<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LANLAFENHeaderForm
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
        Dim IdheaderLabel As System.Windows.Forms.Label
        Dim RecordTypeLabel As System.Windows.Forms.Label
        Dim ProviderCodeLabel As System.Windows.Forms.Label
        Dim FileReferenceDateLabel As System.Windows.Forms.Label
        Dim VersionLabel As System.Windows.Forms.Label
        Dim SubmissionTypeLabel As System.Windows.Forms.Label
        Dim ProviderCommentsLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LANLAFENHeaderForm))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Label1 = New System.Windows.Forms.Label
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Lanlafen_headerBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.Lanlafen_headerBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.IdheaderTextBox = New System.Windows.Forms.TextBox
        Me.RecordTypeTextBox = New System.Windows.Forms.TextBox
        Me.ProviderCodeTextBox = New System.Windows.Forms.TextBox
        Me.FileReferenceDateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.VersionTextBox = New System.Windows.Forms.TextBox
        Me.SubmissionTypeTextBox = New System.Windows.Forms.TextBox
        Me.ProviderCommentsTextBox = New System.Windows.Forms.TextBox
        Me.CloseToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Lanlafen_headerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_headerDataSet = New SelroZo.lanlafen_headerDataSet
        Me.Lanlafen_headerTableAdapter = New SelroZo.lanlafen_headerDataSetTableAdapters.lanlafen_headerTableAdapter
        Me.TableAdapterManager = New SelroZo.lanlafen_headerDataSetTableAdapters.TableAdapterManager
        Me.GetProviderCodeButton = New System.Windows.Forms.Button
        Me.Lanlafen_settings_pcDataSet = New SelroZo.lanlafen_settings_pcDataSet
        Me.Lanlafen_settingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_settingsTableAdapter = New SelroZo.lanlafen_settings_pcDataSetTableAdapters.lanlafen_settingsTableAdapter
        Me.TableAdapterManager1 = New SelroZo.lanlafen_settings_pcDataSetTableAdapters.TableAdapterManager
        Me.SubmissionTypeComboBox = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        IdheaderLabel = New System.Windows.Forms.Label
        RecordTypeLabel = New System.Windows.Forms.Label
        ProviderCodeLabel = New System.Windows.Forms.Label
        FileReferenceDateLabel = New System.Windows.Forms.Label
        VersionLabel = New System.Windows.Forms.Label
        SubmissionTypeLabel = New System.Windows.Forms.Label
        ProviderCommentsLabel = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.Lanlafen_headerBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Lanlafen_headerBindingNavigator.SuspendLayout()
        CType(Me.Lanlafen_headerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_headerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_settings_pcDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_settingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Size = New System.Drawing.Size(762, 435)
        Me.SplitContainer1.SplitterDistance = 51
        Me.SplitContainer1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "LANLAFEN Header"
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.SubmissionTypeComboBox)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GetProviderCodeButton)
        Me.SplitContainer2.Panel1.Controls.Add(IdheaderLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.IdheaderTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(RecordTypeLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.RecordTypeTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(ProviderCodeLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ProviderCodeTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(FileReferenceDateLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.FileReferenceDateDateTimePicker)
        Me.SplitContainer2.Panel1.Controls.Add(VersionLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.VersionTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(SubmissionTypeLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.SubmissionTypeTextBox)
        Me.SplitContainer2.Panel1.Controls.Add(ProviderCommentsLabel)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ProviderCommentsTextBox)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Lanlafen_headerBindingNavigator)
        Me.SplitContainer2.Size = New System.Drawing.Size(762, 380)
        Me.SplitContainer2.SplitterDistance = 333
        Me.SplitContainer2.TabIndex = 0
        '
        'Lanlafen_headerBindingNavigator
        '
        Me.Lanlafen_headerBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Lanlafen_headerBindingNavigator.BindingSource = Me.Lanlafen_headerBindingSource
        Me.Lanlafen_headerBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Lanlafen_headerBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Lanlafen_headerBindingNavigator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lanlafen_headerBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Lanlafen_headerBindingNavigatorSaveItem, Me.CloseToolStripButton})
        Me.Lanlafen_headerBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Lanlafen_headerBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Lanlafen_headerBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Lanlafen_headerBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Lanlafen_headerBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Lanlafen_headerBindingNavigator.Name = "Lanlafen_headerBindingNavigator"
        Me.Lanlafen_headerBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Lanlafen_headerBindingNavigator.Size = New System.Drawing.Size(760, 41)
        Me.Lanlafen_headerBindingNavigator.TabIndex = 2
        Me.Lanlafen_headerBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 38)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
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
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 41)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(49, 38)
        Me.BindingNavigatorAddNewItem.Text = "&Add"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(60, 38)
        Me.BindingNavigatorDeleteItem.Text = "&Delete"
        Me.BindingNavigatorDeleteItem.Visible = False
        '
        'Lanlafen_headerBindingNavigatorSaveItem
        '
        Me.Lanlafen_headerBindingNavigatorSaveItem.Image = CType(resources.GetObject("Lanlafen_headerBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Lanlafen_headerBindingNavigatorSaveItem.Name = "Lanlafen_headerBindingNavigatorSaveItem"
        Me.Lanlafen_headerBindingNavigatorSaveItem.Size = New System.Drawing.Size(51, 38)
        Me.Lanlafen_headerBindingNavigatorSaveItem.Text = "&Save"
        '
        'IdheaderLabel
        '
        IdheaderLabel.AutoSize = True
        IdheaderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdheaderLabel.Location = New System.Drawing.Point(49, 39)
        IdheaderLabel.Name = "IdheaderLabel"
        IdheaderLabel.Size = New System.Drawing.Size(24, 16)
        IdheaderLabel.TabIndex = 0
        IdheaderLabel.Text = "ID:"
        '
        'IdheaderTextBox
        '
        Me.IdheaderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_headerBindingSource, "idheader", True))
        Me.IdheaderTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdheaderTextBox.Location = New System.Drawing.Point(197, 36)
        Me.IdheaderTextBox.Name = "IdheaderTextBox"
        Me.IdheaderTextBox.ReadOnly = True
        Me.IdheaderTextBox.Size = New System.Drawing.Size(200, 22)
        Me.IdheaderTextBox.TabIndex = 1
        '
        'RecordTypeLabel
        '
        RecordTypeLabel.AutoSize = True
        RecordTypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RecordTypeLabel.Location = New System.Drawing.Point(49, 67)
        RecordTypeLabel.Name = "RecordTypeLabel"
        RecordTypeLabel.Size = New System.Drawing.Size(91, 16)
        RecordTypeLabel.TabIndex = 2
        RecordTypeLabel.Text = "Record Type:"
        '
        'RecordTypeTextBox
        '
        Me.RecordTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_headerBindingSource, "RecordType", True))
        Me.RecordTypeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordTypeTextBox.Location = New System.Drawing.Point(197, 64)
        Me.RecordTypeTextBox.MaxLength = 2
        Me.RecordTypeTextBox.Name = "RecordTypeTextBox"
        Me.RecordTypeTextBox.ReadOnly = True
        Me.RecordTypeTextBox.Size = New System.Drawing.Size(200, 22)
        Me.RecordTypeTextBox.TabIndex = 3
        '
        'ProviderCodeLabel
        '
        ProviderCodeLabel.AutoSize = True
        ProviderCodeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ProviderCodeLabel.Location = New System.Drawing.Point(49, 95)
        ProviderCodeLabel.Name = "ProviderCodeLabel"
        ProviderCodeLabel.Size = New System.Drawing.Size(98, 16)
        ProviderCodeLabel.TabIndex = 4
        ProviderCodeLabel.Text = "Provider Code:"
        '
        'ProviderCodeTextBox
        '
        Me.ProviderCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_headerBindingSource, "ProviderCode", True))
        Me.ProviderCodeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProviderCodeTextBox.Location = New System.Drawing.Point(197, 92)
        Me.ProviderCodeTextBox.MaxLength = 8
        Me.ProviderCodeTextBox.Name = "ProviderCodeTextBox"
        Me.ProviderCodeTextBox.ReadOnly = True
        Me.ProviderCodeTextBox.Size = New System.Drawing.Size(200, 22)
        Me.ProviderCodeTextBox.TabIndex = 5
        '
        'FileReferenceDateLabel
        '
        FileReferenceDateLabel.AutoSize = True
        FileReferenceDateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FileReferenceDateLabel.Location = New System.Drawing.Point(49, 125)
        FileReferenceDateLabel.Name = "FileReferenceDateLabel"
        FileReferenceDateLabel.Size = New System.Drawing.Size(131, 16)
        FileReferenceDateLabel.TabIndex = 6
        FileReferenceDateLabel.Text = "File Reference Date:"
        '
        'FileReferenceDateDateTimePicker
        '
        Me.FileReferenceDateDateTimePicker.CustomFormat = ""
        Me.FileReferenceDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Lanlafen_headerBindingSource, "FileReferenceDate", True))
        Me.FileReferenceDateDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileReferenceDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FileReferenceDateDateTimePicker.Location = New System.Drawing.Point(197, 120)
        Me.FileReferenceDateDateTimePicker.Name = "FileReferenceDateDateTimePicker"
        Me.FileReferenceDateDateTimePicker.Size = New System.Drawing.Size(200, 22)
        Me.FileReferenceDateDateTimePicker.TabIndex = 7
        '
        'VersionLabel
        '
        VersionLabel.AutoSize = True
        VersionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VersionLabel.Location = New System.Drawing.Point(49, 151)
        VersionLabel.Name = "VersionLabel"
        VersionLabel.Size = New System.Drawing.Size(57, 16)
        VersionLabel.TabIndex = 8
        VersionLabel.Text = "Version:"
        '
        'VersionTextBox
        '
        Me.VersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_headerBindingSource, "Version", True))
        Me.VersionTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionTextBox.Location = New System.Drawing.Point(197, 148)
        Me.VersionTextBox.MaxLength = 12
        Me.VersionTextBox.Name = "VersionTextBox"
        Me.VersionTextBox.Size = New System.Drawing.Size(200, 22)
        Me.VersionTextBox.TabIndex = 9
        '
        'SubmissionTypeLabel
        '
        SubmissionTypeLabel.AutoSize = True
        SubmissionTypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SubmissionTypeLabel.Location = New System.Drawing.Point(49, 179)
        SubmissionTypeLabel.Name = "SubmissionTypeLabel"
        SubmissionTypeLabel.Size = New System.Drawing.Size(116, 16)
        SubmissionTypeLabel.TabIndex = 10
        SubmissionTypeLabel.Text = "Submission Type:"
        '
        'SubmissionTypeTextBox
        '
        Me.SubmissionTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_headerBindingSource, "SubmissionType", True))
        Me.SubmissionTypeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmissionTypeTextBox.Location = New System.Drawing.Point(197, 176)
        Me.SubmissionTypeTextBox.MaxLength = 1
        Me.SubmissionTypeTextBox.Name = "SubmissionTypeTextBox"
        Me.SubmissionTypeTextBox.ReadOnly = True
        Me.SubmissionTypeTextBox.Size = New System.Drawing.Size(200, 22)
        Me.SubmissionTypeTextBox.TabIndex = 11
        '
        'ProviderCommentsLabel
        '
        ProviderCommentsLabel.AutoSize = True
        ProviderCommentsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ProviderCommentsLabel.Location = New System.Drawing.Point(49, 226)
        ProviderCommentsLabel.Name = "ProviderCommentsLabel"
        ProviderCommentsLabel.Size = New System.Drawing.Size(129, 16)
        ProviderCommentsLabel.TabIndex = 12
        ProviderCommentsLabel.Text = "Provider Comments:"
        '
        'ProviderCommentsTextBox
        '
        Me.ProviderCommentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_headerBindingSource, "ProviderComments", True))
        Me.ProviderCommentsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProviderCommentsTextBox.Location = New System.Drawing.Point(197, 223)
        Me.ProviderCommentsTextBox.MaxLength = 100
        Me.ProviderCommentsTextBox.Multiline = True
        Me.ProviderCommentsTextBox.Name = "ProviderCommentsTextBox"
        Me.ProviderCommentsTextBox.Size = New System.Drawing.Size(407, 66)
        Me.ProviderCommentsTextBox.TabIndex = 13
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
        'Lanlafen_headerBindingSource
        '
        Me.Lanlafen_headerBindingSource.DataMember = "lanlafen_header"
        Me.Lanlafen_headerBindingSource.DataSource = Me.Lanlafen_headerDataSet
        '
        'Lanlafen_headerDataSet
        '
        Me.Lanlafen_headerDataSet.DataSetName = "lanlafen_headerDataSet"
        Me.Lanlafen_headerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_headerTableAdapter
        '
        Me.Lanlafen_headerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.lanlafen_headerTableAdapter = Me.Lanlafen_headerTableAdapter
        Me.TableAdapterManager.UpdateOrder = SelroZo.lanlafen_headerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'GetProviderCodeButton
        '
        Me.GetProviderCodeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetProviderCodeButton.Location = New System.Drawing.Point(423, 90)
        Me.GetProviderCodeButton.Name = "GetProviderCodeButton"
        Me.GetProviderCodeButton.Size = New System.Drawing.Size(181, 27)
        Me.GetProviderCodeButton.TabIndex = 14
        Me.GetProviderCodeButton.Text = "<<  Get Provider Code"
        Me.GetProviderCodeButton.UseVisualStyleBackColor = True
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
        'SubmissionTypeComboBox
        '
        Me.SubmissionTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SubmissionTypeComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmissionTypeComboBox.FormattingEnabled = True
        Me.SubmissionTypeComboBox.Items.AddRange(New Object() {"STANDARD periodical contribution", "CORRECTION/HISTORY contribution"})
        Me.SubmissionTypeComboBox.Location = New System.Drawing.Point(423, 176)
        Me.SubmissionTypeComboBox.Name = "SubmissionTypeComboBox"
        Me.SubmissionTypeComboBox.Size = New System.Drawing.Size(274, 24)
        Me.SubmissionTypeComboBox.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(420, 151)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(157, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Select Submission Type:"
        '
        'LANLAFENHeaderForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(762, 435)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "LANLAFENHeaderForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "LANLAFEN Header"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.Lanlafen_headerBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Lanlafen_headerBindingNavigator.ResumeLayout(False)
        Me.Lanlafen_headerBindingNavigator.PerformLayout()
        CType(Me.Lanlafen_headerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_headerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_settings_pcDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_settingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Lanlafen_headerDataSet As SelroZo.lanlafen_headerDataSet
    Friend WithEvents Lanlafen_headerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_headerTableAdapter As SelroZo.lanlafen_headerDataSetTableAdapters.lanlafen_headerTableAdapter
    Friend WithEvents TableAdapterManager As SelroZo.lanlafen_headerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Lanlafen_headerBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Lanlafen_headerBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdheaderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RecordTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProviderCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FileReferenceDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents VersionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubmissionTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProviderCommentsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CloseToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GetProviderCodeButton As System.Windows.Forms.Button
    Friend WithEvents Lanlafen_settings_pcDataSet As SelroZo.lanlafen_settings_pcDataSet
    Friend WithEvents Lanlafen_settingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_settingsTableAdapter As SelroZo.lanlafen_settings_pcDataSetTableAdapters.lanlafen_settingsTableAdapter
    Friend WithEvents TableAdapterManager1 As SelroZo.lanlafen_settings_pcDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SubmissionTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
