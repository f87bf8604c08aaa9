<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewCreditReportForm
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.lanlafen_individualBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LANLAFENIndividualDataSet = New SelroZo.LANLAFENIndividualDataSet()
        Me.LANLAFENIndividualDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GenerateReportButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.LANLAFENIndivLookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LANLAFENIndividualLookupDataSet = New SelroZo.LANLAFENIndividualLookupDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Lanlafen_individualTableAdapter = New SelroZo.LANLAFENIndividualLookupDataSetTableAdapters.lanlafen_individualTableAdapter()
        Me.Lanlafen_individualTableAdapter1 = New SelroZo.LANLAFENIndividualDataSetTableAdapters.lanlafen_individualTableAdapter()
        CType(Me.lanlafen_individualBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LANLAFENIndividualDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LANLAFENIndividualDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.LANLAFENIndivLookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LANLAFENIndividualLookupDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lanlafen_individualBindingSource
        '
        Me.lanlafen_individualBindingSource.DataMember = "lanlafen_individual"
        Me.lanlafen_individualBindingSource.DataSource = Me.LANLAFENIndividualDataSet
        '
        'LANLAFENIndividualDataSet
        '
        Me.LANLAFENIndividualDataSet.DataSetName = "LANLAFENIndividualDataSet"
        Me.LANLAFENIndividualDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LANLAFENIndividualDataSetBindingSource
        '
        Me.LANLAFENIndividualDataSetBindingSource.DataMember = "lanlafen_individual"
        Me.LANLAFENIndividualDataSetBindingSource.DataSource = Me.LANLAFENIndividualDataSet
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.SplitContainer1.Panel1.Controls.Add(Me.GenerateReportButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CloseButton)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ComboBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1050, 557)
        Me.SplitContainer1.SplitterDistance = 55
        Me.SplitContainer1.TabIndex = 0
        '
        'GenerateReportButton
        '
        Me.GenerateReportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GenerateReportButton.Location = New System.Drawing.Point(815, 14)
        Me.GenerateReportButton.Name = "GenerateReportButton"
        Me.GenerateReportButton.Size = New System.Drawing.Size(110, 27)
        Me.GenerateReportButton.TabIndex = 5
        Me.GenerateReportButton.Text = "&Generate Report"
        Me.GenerateReportButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.Image = Global.SelroZo.My.Resources.Resources.application_go
        Me.CloseButton.Location = New System.Drawing.Point(941, 14)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(96, 27)
        Me.CloseButton.TabIndex = 7
        Me.CloseButton.Text = "   &Close"
        Me.CloseButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(722, 14)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 27)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "&Refresh"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(293, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "&Select Client:"
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.DataSource = Me.LANLAFENIndivLookupBindingSource
        Me.ComboBox1.DisplayMember = "SelClientName"
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(384, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(332, 24)
        Me.ComboBox1.TabIndex = 2
        Me.ComboBox1.ValueMember = "idindividual"
        '
        'LANLAFENIndivLookupBindingSource
        '
        Me.LANLAFENIndivLookupBindingSource.DataMember = "lanlafen_individual"
        Me.LANLAFENIndivLookupBindingSource.DataSource = Me.LANLAFENIndividualLookupDataSet
        '
        'LANLAFENIndividualLookupDataSet
        '
        Me.LANLAFENIndividualLookupDataSet.DataSetName = "LANLAFENIndividualLookupDataSet"
        Me.LANLAFENIndividualLookupDataSet.EnforceConstraints = False
        Me.LANLAFENIndividualLookupDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(157, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Credit Report"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "LANLAFENIndividualDataSet_lanlafen_individual"
        ReportDataSource1.Value = Me.lanlafen_individualBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SelroZo.CreditReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(1048, 496)
        Me.ReportViewer1.TabIndex = 0
        '
        'Lanlafen_individualTableAdapter
        '
        Me.Lanlafen_individualTableAdapter.ClearBeforeFill = True
        '
        'Lanlafen_individualTableAdapter1
        '
        Me.Lanlafen_individualTableAdapter1.ClearBeforeFill = True
        '
        'ViewCreditReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1050, 557)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "ViewCreditReportForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "View Credit Report"
        CType(Me.lanlafen_individualBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LANLAFENIndividualDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LANLAFENIndividualDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.LANLAFENIndivLookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LANLAFENIndividualLookupDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents LANLAFENIndivLookupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LANLAFENIndividualLookupDataSet As SelroZo.LANLAFENIndividualLookupDataSet
    Friend WithEvents Lanlafen_individualTableAdapter As SelroZo.LANLAFENIndividualLookupDataSetTableAdapters.lanlafen_individualTableAdapter
    Friend WithEvents LANLAFENIndividualDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LANLAFENIndividualDataSet As SelroZo.LANLAFENIndividualDataSet
    Friend WithEvents Lanlafen_individualTableAdapter1 As SelroZo.LANLAFENIndividualDataSetTableAdapters.lanlafen_individualTableAdapter
    Friend WithEvents GenerateReportButton As System.Windows.Forms.Button
    Friend WithEvents lanlafen_individualBindingSource As System.Windows.Forms.BindingSource
End Class
