<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GenLANLAFENFileForm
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RefreshHeaderButton = New System.Windows.Forms.Button()
        Me.IdheaderTextBox = New System.Windows.Forms.TextBox()
        Me.Lanlafen_headerBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_headerDataSet = New SelroZo.lanlafen_headerDataSet()
        Me.RecordTypeTextBox = New System.Windows.Forms.TextBox()
        Me.ProviderCodeTextBox = New System.Windows.Forms.TextBox()
        Me.FileReferenceDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.VersionTextBox = New System.Windows.Forms.TextBox()
        Me.SubmissionTypeTextBox = New System.Windows.Forms.TextBox()
        Me.ProviderCommentsTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.RefreshIndividualButton = New System.Windows.Forms.Button()
        Me.Lanlafen_individualDataGridView = New System.Windows.Forms.DataGridView()
        Me.Lanlafen_individualBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DisplayIndividualDataSet = New SelroZo.DisplayIndividualDataSet()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Lanlafen_negaeventsDataGridView = New System.Windows.Forms.DataGridView()
        Me.Lanlafen_negaeventsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DisplayNegaEventsDataSet = New SelroZo.DisplayNegaEventsDataSet()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RefreshFooterButton = New System.Windows.Forms.Button()
        Me.IdfooterTextBox = New System.Windows.Forms.TextBox()
        Me.Lanlafen_footerBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_footerDataSet = New SelroZo.lanlafen_footerDataSet()
        Me.RecordTypeTextBox1 = New System.Windows.Forms.TextBox()
        Me.ProviderCodeTextBox1 = New System.Windows.Forms.TextBox()
        Me.FileReferenceDateDateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Num_RecordsTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GenerateTextFileButton = New System.Windows.Forms.Button()
        Me.LANLAFENTextFileLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RunCICCheckerButton = New System.Windows.Forms.Button()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LogFileLabel = New System.Windows.Forms.Label()
        Me.CICCheckerResultTextBox = New System.Windows.Forms.TextBox()
        Me.Lanlafen_headerTableAdapter = New SelroZo.lanlafen_headerDataSetTableAdapters.lanlafen_headerTableAdapter()
        Me.TableAdapterManager = New SelroZo.lanlafen_headerDataSetTableAdapters.TableAdapterManager()
        Me.Lanlafen_footerTableAdapter = New SelroZo.lanlafen_footerDataSetTableAdapters.lanlafen_footerTableAdapter()
        Me.TableAdapterManager1 = New SelroZo.lanlafen_footerDataSetTableAdapters.TableAdapterManager()
        Me.Lanlafen_individualTableAdapter = New SelroZo.DisplayIndividualDataSetTableAdapters.lanlafen_individualTableAdapter()
        Me.TableAdapterManager2 = New SelroZo.DisplayIndividualDataSetTableAdapters.TableAdapterManager()
        Me.Lanlafen_negaeventsTableAdapter = New SelroZo.DisplayNegaEventsDataSetTableAdapters.lanlafen_negaeventsTableAdapter()
        Me.TableAdapterManager3 = New SelroZo.DisplayNegaEventsDataSetTableAdapters.TableAdapterManager()
        Me.DisplayInsContractsDataSet = New SelroZo.DisplayInsContractsDataSet()
        Me.Lanlafen_inscontractTableAdapter = New SelroZo.DisplayInsContractsDataSetTableAdapters.lanlafen_inscontractTableAdapter()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Lanlafen_headerBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_headerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Lanlafen_individualDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_individualBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisplayIndividualDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.Lanlafen_negaeventsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_negaeventsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisplayNegaEventsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.Lanlafen_footerBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_footerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.DisplayInsContractsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(883, 444)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.RefreshHeaderButton)
        Me.TabPage1.Controls.Add(Me.IdheaderTextBox)
        Me.TabPage1.Controls.Add(Me.RecordTypeTextBox)
        Me.TabPage1.Controls.Add(Me.ProviderCodeTextBox)
        Me.TabPage1.Controls.Add(Me.FileReferenceDateDateTimePicker)
        Me.TabPage1.Controls.Add(Me.VersionTextBox)
        Me.TabPage1.Controls.Add(Me.SubmissionTypeTextBox)
        Me.TabPage1.Controls.Add(Me.ProviderCommentsTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(875, 418)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Header"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RefreshHeaderButton
        '
        Me.RefreshHeaderButton.Location = New System.Drawing.Point(6, 6)
        Me.RefreshHeaderButton.Name = "RefreshHeaderButton"
        Me.RefreshHeaderButton.Size = New System.Drawing.Size(100, 23)
        Me.RefreshHeaderButton.TabIndex = 0
        Me.RefreshHeaderButton.Text = "&Refresh"
        Me.RefreshHeaderButton.UseVisualStyleBackColor = True
        '
        'IdheaderTextBox
        '
        Me.IdheaderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_headerBindingSource1, "idheader", True))
        Me.IdheaderTextBox.Location = New System.Drawing.Point(6, 40)
        Me.IdheaderTextBox.Name = "IdheaderTextBox"
        Me.IdheaderTextBox.ReadOnly = True
        Me.IdheaderTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdheaderTextBox.TabIndex = 1
        '
        'RecordTypeTextBox
        '
        Me.RecordTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_headerBindingSource1, "RecordType", True))
        Me.RecordTypeTextBox.Location = New System.Drawing.Point(6, 68)
        Me.RecordTypeTextBox.Name = "RecordTypeTextBox"
        Me.RecordTypeTextBox.ReadOnly = True
        Me.RecordTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RecordTypeTextBox.TabIndex = 2
        '
        'ProviderCodeTextBox
        '
        Me.ProviderCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_headerBindingSource1, "ProviderCode", True))
        Me.ProviderCodeTextBox.Location = New System.Drawing.Point(6, 96)
        Me.ProviderCodeTextBox.Name = "ProviderCodeTextBox"
        Me.ProviderCodeTextBox.ReadOnly = True
        Me.ProviderCodeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ProviderCodeTextBox.TabIndex = 3
        '
        'FileReferenceDateDateTimePicker
        '
        Me.FileReferenceDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Lanlafen_headerBindingSource1, "FileReferenceDate", True))
        Me.FileReferenceDateDateTimePicker.Enabled = False
        Me.FileReferenceDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FileReferenceDateDateTimePicker.Location = New System.Drawing.Point(6, 124)
        Me.FileReferenceDateDateTimePicker.Name = "FileReferenceDateDateTimePicker"
        Me.FileReferenceDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.FileReferenceDateDateTimePicker.TabIndex = 4
        '
        'VersionTextBox
        '
        Me.VersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_headerBindingSource1, "Version", True))
        Me.VersionTextBox.Location = New System.Drawing.Point(6, 152)
        Me.VersionTextBox.Name = "VersionTextBox"
        Me.VersionTextBox.ReadOnly = True
        Me.VersionTextBox.Size = New System.Drawing.Size(200, 20)
        Me.VersionTextBox.TabIndex = 5
        '
        'SubmissionTypeTextBox
        '
        Me.SubmissionTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_headerBindingSource1, "SubmissionType", True))
        Me.SubmissionTypeTextBox.Location = New System.Drawing.Point(6, 180)
        Me.SubmissionTypeTextBox.Name = "SubmissionTypeTextBox"
        Me.SubmissionTypeTextBox.ReadOnly = True
        Me.SubmissionTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SubmissionTypeTextBox.TabIndex = 6
        '
        'ProviderCommentsTextBox
        '
        Me.ProviderCommentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_headerBindingSource1, "ProviderComments", True))
        Me.ProviderCommentsTextBox.Location = New System.Drawing.Point(6, 208)
        Me.ProviderCommentsTextBox.Name = "ProviderCommentsTextBox"
        Me.ProviderCommentsTextBox.ReadOnly = True
        Me.ProviderCommentsTextBox.Size = New System.Drawing.Size(600, 20)
        Me.ProviderCommentsTextBox.TabIndex = 7
        '
        'Lanlafen_headerBindingSource1
        '
        Me.Lanlafen_headerBindingSource1.DataMember = "lanlafen_header"
        Me.Lanlafen_headerBindingSource1.DataSource = Me.Lanlafen_headerDataSet
        '
        'Lanlafen_headerDataSet
        '
        Me.Lanlafen_headerDataSet.DataSetName = "lanlafen_headerDataSet"
        Me.Lanlafen_headerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RefreshIndividualButton)
        Me.TabPage2.Controls.Add(Me.Lanlafen_individualDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(875, 418)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Individuals"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RefreshIndividualButton
        '
        Me.RefreshIndividualButton.Location = New System.Drawing.Point(6, 6)
        Me.RefreshIndividualButton.Name = "RefreshIndividualButton"
        Me.RefreshIndividualButton.Size = New System.Drawing.Size(100, 23)
        Me.RefreshIndividualButton.TabIndex = 0
        Me.RefreshIndividualButton.Text = "&Refresh"
        Me.RefreshIndividualButton.UseVisualStyleBackColor = True
        '
        'Lanlafen_individualDataGridView
        '
        Me.Lanlafen_individualDataGridView.AllowUserToAddRows = False
        Me.Lanlafen_individualDataGridView.AllowUserToDeleteRows = False
        Me.Lanlafen_individualDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lanlafen_individualDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.Lanlafen_individualDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Lanlafen_individualDataGridView.DataSource = Me.Lanlafen_individualBindingSource2
        Me.Lanlafen_individualDataGridView.Location = New System.Drawing.Point(6, 35)
        Me.Lanlafen_individualDataGridView.Name = "Lanlafen_individualDataGridView"
        Me.Lanlafen_individualDataGridView.ReadOnly = True
        Me.Lanlafen_individualDataGridView.Size = New System.Drawing.Size(863, 377)
        Me.Lanlafen_individualDataGridView.TabIndex = 1
        '
        'Lanlafen_individualBindingSource2
        '
        Me.Lanlafen_individualBindingSource2.DataMember = "lanlafen_individual"
        Me.Lanlafen_individualBindingSource2.DataSource = Me.DisplayIndividualDataSet
        '
        'DisplayIndividualDataSet
        '
        Me.DisplayIndividualDataSet.DataSetName = "DisplayIndividualDataSet"
        Me.DisplayIndividualDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Lanlafen_negaeventsDataGridView)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(875, 418)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "Negative Events"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Lanlafen_negaeventsDataGridView
        '
        Me.Lanlafen_negaeventsDataGridView.AllowUserToAddRows = False
        Me.Lanlafen_negaeventsDataGridView.AllowUserToDeleteRows = False
        Me.Lanlafen_negaeventsDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lanlafen_negaeventsDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.Lanlafen_negaeventsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Lanlafen_negaeventsDataGridView.DataSource = Me.Lanlafen_negaeventsBindingSource
        Me.Lanlafen_negaeventsDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.Lanlafen_negaeventsDataGridView.Name = "Lanlafen_negaeventsDataGridView"
        Me.Lanlafen_negaeventsDataGridView.ReadOnly = True
        Me.Lanlafen_negaeventsDataGridView.Size = New System.Drawing.Size(863, 406)
        Me.Lanlafen_negaeventsDataGridView.TabIndex = 0
        '
        'Lanlafen_negaeventsBindingSource
        '
        Me.Lanlafen_negaeventsBindingSource.DataMember = "lanlafen_negaevents"
        Me.Lanlafen_negaeventsBindingSource.DataSource = Me.DisplayNegaEventsDataSet
        '
        'DisplayNegaEventsDataSet
        '
        Me.DisplayNegaEventsDataSet.DataSetName = "DisplayNegaEventsDataSet"
        Me.DisplayNegaEventsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RefreshFooterButton)
        Me.TabPage3.Controls.Add(Me.IdfooterTextBox)
        Me.TabPage3.Controls.Add(Me.RecordTypeTextBox1)
        Me.TabPage3.Controls.Add(Me.ProviderCodeTextBox1)
        Me.TabPage3.Controls.Add(Me.FileReferenceDateDateTimePicker1)
        Me.TabPage3.Controls.Add(Me.Num_RecordsTextBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(875, 418)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Footer"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RefreshFooterButton
        '
        Me.RefreshFooterButton.Location = New System.Drawing.Point(6, 6)
        Me.RefreshFooterButton.Name = "RefreshFooterButton"
        Me.RefreshFooterButton.Size = New System.Drawing.Size(100, 23)
        Me.RefreshFooterButton.TabIndex = 0
        Me.RefreshFooterButton.Text = "&Refresh"
        Me.RefreshFooterButton.UseVisualStyleBackColor = True
        '
        'IdfooterTextBox
        '
        Me.IdfooterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_footerBindingSource1, "idfooter", True))
        Me.IdfooterTextBox.Location = New System.Drawing.Point(6, 40)
        Me.IdfooterTextBox.Name = "IdfooterTextBox"
        Me.IdfooterTextBox.ReadOnly = True
        Me.IdfooterTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdfooterTextBox.TabIndex = 1
        '
        'RecordTypeTextBox1
        '
        Me.RecordTypeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_footerBindingSource1, "RecordType", True))
        Me.RecordTypeTextBox1.Location = New System.Drawing.Point(6, 68)
        Me.RecordTypeTextBox1.Name = "RecordTypeTextBox1"
        Me.RecordTypeTextBox1.ReadOnly = True
        Me.RecordTypeTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.RecordTypeTextBox1.TabIndex = 2
        '
        'ProviderCodeTextBox1
        '
        Me.ProviderCodeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_footerBindingSource1, "ProviderCode", True))
        Me.ProviderCodeTextBox1.Location = New System.Drawing.Point(6, 96)
        Me.ProviderCodeTextBox1.Name = "ProviderCodeTextBox1"
        Me.ProviderCodeTextBox1.ReadOnly = True
        Me.ProviderCodeTextBox1.Size = New System.Drawing.Size(200, 20)
        Me.ProviderCodeTextBox1.TabIndex = 3
        '
        'FileReferenceDateDateTimePicker1
        '
        Me.FileReferenceDateDateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Lanlafen_footerBindingSource1, "FileReferenceDate", True))
        Me.FileReferenceDateDateTimePicker1.Enabled = False
        Me.FileReferenceDateDateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FileReferenceDateDateTimePicker1.Location = New System.Drawing.Point(6, 124)
        Me.FileReferenceDateDateTimePicker1.Name = "FileReferenceDateDateTimePicker1"
        Me.FileReferenceDateDateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.FileReferenceDateDateTimePicker1.TabIndex = 4
        '
        'Num_RecordsTextBox
        '
        Me.Num_RecordsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_footerBindingSource1, "Num_Records", True))
        Me.Num_RecordsTextBox.Location = New System.Drawing.Point(6, 152)
        Me.Num_RecordsTextBox.Name = "Num_RecordsTextBox"
        Me.Num_RecordsTextBox.ReadOnly = True
        Me.Num_RecordsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Num_RecordsTextBox.TabIndex = 5
        '
        'Lanlafen_footerBindingSource1
        '
        Me.Lanlafen_footerBindingSource1.DataMember = "lanlafen_footer"
        Me.Lanlafen_footerBindingSource1.DataSource = Me.Lanlafen_footerDataSet
        '
        'Lanlafen_footerDataSet
        '
        Me.Lanlafen_footerDataSet.DataSetName = "lanlafen_footerDataSet"
        Me.Lanlafen_footerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.GenerateTextFileButton)
        Me.TabPage4.Controls.Add(Me.LANLAFENTextFileLabel)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.RunCICCheckerButton)
        Me.TabPage4.Controls.Add(Me.StatusLabel)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(875, 418)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "Text File"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Write the header, the individuals, the contracts, the negative events and the footer to the LANLAFEN text file."
        '
        'GenerateTextFileButton
        '
        Me.GenerateTextFileButton.Location = New System.Drawing.Point(6, 35)
        Me.GenerateTextFileButton.Name = "GenerateTextFileButton"
        Me.GenerateTextFileButton.Size = New System.Drawing.Size(150, 23)
        Me.GenerateTextFileButton.TabIndex = 1
        Me.GenerateTextFileButton.Text = "&Generate Text File"
        Me.GenerateTextFileButton.UseVisualStyleBackColor = True
        '
        'LANLAFENTextFileLabel
        '
        Me.LANLAFENTextFileLabel.AutoSize = True
        Me.LANLAFENTextFileLabel.Location = New System.Drawing.Point(170, 40)
        Me.LANLAFENTextFileLabel.Name = "LANLAFENTextFileLabel"
        Me.LANLAFENTextFileLabel.Size = New System.Drawing.Size(60, 13)
        Me.LANLAFENTextFileLabel.TabIndex = 2
        Me.LANLAFENTextFileLabel.Text = "Text File:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Check the text file with the CIC Checker; its log shows on the CIC Checker Log page."
        '
        'RunCICCheckerButton
        '
        Me.RunCICCheckerButton.Location = New System.Drawing.Point(6, 105)
        Me.RunCICCheckerButton.Name = "RunCICCheckerButton"
        Me.RunCICCheckerButton.Size = New System.Drawing.Size(150, 23)
        Me.RunCICCheckerButton.TabIndex = 4
        Me.RunCICCheckerButton.Text = "Run CIC &Checker"
        Me.RunCICCheckerButton.UseVisualStyleBackColor = True
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(170, 110)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(60, 13)
        Me.StatusLabel.TabIndex = 5
        Me.StatusLabel.Text = ""
        Me.StatusLabel.Visible = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label3)
        Me.TabPage5.Controls.Add(Me.LogFileLabel)
        Me.TabPage5.Controls.Add(Me.CICCheckerResultTextBox)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(875, 418)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "CIC Checker Log"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Log File:"
        '
        'LogFileLabel
        '
        Me.LogFileLabel.AutoSize = True
        Me.LogFileLabel.Location = New System.Drawing.Point(60, 12)
        Me.LogFileLabel.Name = "LogFileLabel"
        Me.LogFileLabel.Size = New System.Drawing.Size(60, 13)
        Me.LogFileLabel.TabIndex = 1
        Me.LogFileLabel.Text = ""
        '
        'CICCheckerResultTextBox
        '
        Me.CICCheckerResultTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CICCheckerResultTextBox.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CICCheckerResultTextBox.Location = New System.Drawing.Point(6, 35)
        Me.CICCheckerResultTextBox.Multiline = True
        Me.CICCheckerResultTextBox.Name = "CICCheckerResultTextBox"
        Me.CICCheckerResultTextBox.ReadOnly = True
        Me.CICCheckerResultTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.CICCheckerResultTextBox.Size = New System.Drawing.Size(863, 377)
        Me.CICCheckerResultTextBox.TabIndex = 2
        Me.CICCheckerResultTextBox.WordWrap = False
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
        'Lanlafen_footerTableAdapter
        '
        Me.Lanlafen_footerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.lanlafen_footerTableAdapter = Me.Lanlafen_footerTableAdapter
        Me.TableAdapterManager1.UpdateOrder = SelroZo.lanlafen_footerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Lanlafen_individualTableAdapter
        '
        Me.Lanlafen_individualTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.UpdateOrder = SelroZo.DisplayIndividualDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Lanlafen_negaeventsTableAdapter
        '
        Me.Lanlafen_negaeventsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager3
        '
        Me.TableAdapterManager3.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager3.UpdateOrder = SelroZo.DisplayNegaEventsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DisplayInsContractsDataSet
        '
        Me.DisplayInsContractsDataSet.DataSetName = "DisplayInsContractsDataSet"
        Me.DisplayInsContractsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_inscontractTableAdapter
        '
        Me.Lanlafen_inscontractTableAdapter.ClearBeforeFill = True
        '
        'GenLANLAFENFileForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(883, 444)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "GenLANLAFENFileForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Generate LANLAFEN Text File"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.Lanlafen_headerBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_headerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.Lanlafen_individualDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_individualBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisplayIndividualDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.Lanlafen_negaeventsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_negaeventsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisplayNegaEventsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.Lanlafen_footerBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_footerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.DisplayInsContractsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GenerateTextFileButton As System.Windows.Forms.Button

    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lanlafen_headerDataSet As SelroZo.lanlafen_headerDataSet
    Friend WithEvents Lanlafen_headerBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_headerTableAdapter As SelroZo.lanlafen_headerDataSetTableAdapters.lanlafen_headerTableAdapter
    Friend WithEvents TableAdapterManager As SelroZo.lanlafen_headerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IdheaderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RecordTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProviderCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FileReferenceDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents VersionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SubmissionTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProviderCommentsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lanlafen_footerDataSet As SelroZo.lanlafen_footerDataSet
    Friend WithEvents Lanlafen_footerBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_footerTableAdapter As SelroZo.lanlafen_footerDataSetTableAdapters.lanlafen_footerTableAdapter
    Friend WithEvents TableAdapterManager1 As SelroZo.lanlafen_footerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IdfooterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RecordTypeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ProviderCodeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FileReferenceDateDateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Num_RecordsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DisplayIndividualDataSet As SelroZo.DisplayIndividualDataSet
    Friend WithEvents Lanlafen_individualBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_individualTableAdapter As SelroZo.DisplayIndividualDataSetTableAdapters.lanlafen_individualTableAdapter
    Friend WithEvents TableAdapterManager2 As SelroZo.DisplayIndividualDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Lanlafen_individualDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RunCICCheckerButton As System.Windows.Forms.Button
    Friend WithEvents LANLAFENTextFileLabel As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents CICCheckerResultTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefreshFooterButton As System.Windows.Forms.Button
    Friend WithEvents RefreshHeaderButton As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

    Friend WithEvents LogFileLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshIndividualButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents DisplayNegaEventsDataSet As SelroZo.DisplayNegaEventsDataSet
    Friend WithEvents Lanlafen_negaeventsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_negaeventsTableAdapter As SelroZo.DisplayNegaEventsDataSetTableAdapters.lanlafen_negaeventsTableAdapter
    Friend WithEvents TableAdapterManager3 As SelroZo.DisplayNegaEventsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Lanlafen_negaeventsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn289 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn290 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn291 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn292 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn293 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn294 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn295 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
