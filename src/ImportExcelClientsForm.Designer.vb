<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportExcelClientsForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lanlafen_xlclientsDataGridView = New System.Windows.Forms.DataGridView()
        Me.Lanlafen_xlclientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExcelClientsDataSet = New SelroZo.ExcelClientsDataSet()
        Me.Lanlafen_xlclientsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.OpenExcelFileToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ImportClientsToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ImpSelOnlyToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CancelToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CloseToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Lanlafen_xlclientsTableAdapter = New SelroZo.ExcelClientsDataSetTableAdapters.lanlafen_xlclientsTableAdapter()
        Me.TableAdapterManager = New SelroZo.ExcelClientsDataSetTableAdapters.TableAdapterManager()
        Me.LanlafenHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_headerDataSet = New SelroZo.lanlafen_headerDataSet()
        Me.Lanlafen_headerTableAdapter = New SelroZo.lanlafen_headerDataSetTableAdapters.lanlafen_headerTableAdapter()
        Me.IndividualDataSet = New SelroZo.IndividualDataSet()
        Me.Lanlafen_individualTableAdapter = New SelroZo.IndividualDataSetTableAdapters.lanlafen_individualTableAdapter()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.Lanlafen_xlclientsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_xlclientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExcelClientsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_xlclientsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Lanlafen_xlclientsBindingNavigator.SuspendLayout()
        CType(Me.LanlafenHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_headerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IndividualDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(792, 30)
        Me.Label1.Text = "Import Excel Clients"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lanlafen_xlclientsDataGridView
        '
        Me.Lanlafen_xlclientsDataGridView.AllowUserToAddRows = False
        Me.Lanlafen_xlclientsDataGridView.AllowUserToDeleteRows = False
        Me.Lanlafen_xlclientsDataGridView.DataSource = Me.Lanlafen_xlclientsBindingSource
        Me.Lanlafen_xlclientsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lanlafen_xlclientsDataGridView.Name = "Lanlafen_xlclientsDataGridView"
        Me.Lanlafen_xlclientsDataGridView.ReadOnly = True
        Me.Lanlafen_xlclientsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Lanlafen_xlclientsBindingSource
        '
        Me.Lanlafen_xlclientsBindingSource.DataMember = "lanlafen_xlclients"
        Me.Lanlafen_xlclientsBindingSource.DataSource = Me.ExcelClientsDataSet
        '
        'ExcelClientsDataSet
        '
        Me.ExcelClientsDataSet.DataSetName = "ExcelClientsDataSet"
        Me.ExcelClientsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_xlclientsBindingNavigator
        '
        Me.Lanlafen_xlclientsBindingNavigator.AddNewItem = Nothing
        Me.Lanlafen_xlclientsBindingNavigator.BindingSource = Me.Lanlafen_xlclientsBindingSource
        Me.Lanlafen_xlclientsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Lanlafen_xlclientsBindingNavigator.DeleteItem = Nothing
        Me.Lanlafen_xlclientsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorCountItem, Me.OpenExcelFileToolStripButton, Me.ImportClientsToolStripButton, Me.ImpSelOnlyToolStripButton, Me.ToolStripSeparator1, Me.CancelToolStripButton, Me.CloseToolStripButton})
        Me.Lanlafen_xlclientsBindingNavigator.MoveFirstItem = Nothing
        Me.Lanlafen_xlclientsBindingNavigator.MoveLastItem = Nothing
        Me.Lanlafen_xlclientsBindingNavigator.MoveNextItem = Nothing
        Me.Lanlafen_xlclientsBindingNavigator.MovePreviousItem = Nothing
        Me.Lanlafen_xlclientsBindingNavigator.Name = "Lanlafen_xlclientsBindingNavigator"
        Me.Lanlafen_xlclientsBindingNavigator.PositionItem = Nothing
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        '
        'OpenExcelFileToolStripButton
        '
        Me.OpenExcelFileToolStripButton.Name = "OpenExcelFileToolStripButton"
        Me.OpenExcelFileToolStripButton.Text = "Open Excel File"
        '
        'ImportClientsToolStripButton
        '
        Me.ImportClientsToolStripButton.Name = "ImportClientsToolStripButton"
        Me.ImportClientsToolStripButton.Text = "Import All Clients"
        '
        'ImpSelOnlyToolStripButton
        '
        Me.ImpSelOnlyToolStripButton.Name = "ImpSelOnlyToolStripButton"
        Me.ImpSelOnlyToolStripButton.Text = "Import Selected"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Visible = False
        '
        'CancelToolStripButton
        '
        Me.CancelToolStripButton.Name = "CancelToolStripButton"
        Me.CancelToolStripButton.Text = "Cancel"
        Me.CancelToolStripButton.Visible = False
        '
        'CloseToolStripButton
        '
        Me.CloseToolStripButton.Name = "CloseToolStripButton"
        Me.CloseToolStripButton.Text = "Close"
        '
        'Lanlafen_xlclientsTableAdapter
        '
        Me.Lanlafen_xlclientsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.lanlafen_xlclientsTableAdapter = Me.Lanlafen_xlclientsTableAdapter
        Me.TableAdapterManager.UpdateOrder = SelroZo.ExcelClientsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LanlafenHeaderBindingSource
        '
        Me.LanlafenHeaderBindingSource.DataMember = "lanlafen_header"
        Me.LanlafenHeaderBindingSource.DataSource = Me.Lanlafen_headerDataSet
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
        'IndividualDataSet
        '
        Me.IndividualDataSet.DataSetName = "IndividualDataSet"
        Me.IndividualDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_individualTableAdapter
        '
        Me.Lanlafen_individualTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Excel Workbook (*.xlsx;*.xls)|*.xlsx;*.xls"
        Me.OpenFileDialog1.Title = "Open Excel Clients Workbook"
        '
        'ImportExcelClientsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 466)
        Me.Controls.Add(Me.Lanlafen_xlclientsDataGridView)
        Me.Controls.Add(Me.Lanlafen_xlclientsBindingNavigator)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ImportExcelClientsForm"
        Me.Text = "Import Excel Clients"
        CType(Me.Lanlafen_xlclientsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_xlclientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExcelClientsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_xlclientsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Lanlafen_xlclientsBindingNavigator.ResumeLayout(False)
        Me.Lanlafen_xlclientsBindingNavigator.PerformLayout()
        CType(Me.LanlafenHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_headerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IndividualDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lanlafen_xlclientsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Lanlafen_xlclientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExcelClientsDataSet As SelroZo.ExcelClientsDataSet
    Friend WithEvents Lanlafen_xlclientsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents OpenExcelFileToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImportClientsToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImpSelOnlyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CancelToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CloseToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lanlafen_xlclientsTableAdapter As SelroZo.ExcelClientsDataSetTableAdapters.lanlafen_xlclientsTableAdapter
    Friend WithEvents TableAdapterManager As SelroZo.ExcelClientsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LanlafenHeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_headerDataSet As SelroZo.lanlafen_headerDataSet
    Friend WithEvents Lanlafen_headerTableAdapter As SelroZo.lanlafen_headerDataSetTableAdapters.lanlafen_headerTableAdapter
    Friend WithEvents IndividualDataSet As SelroZo.IndividualDataSet
    Friend WithEvents Lanlafen_individualTableAdapter As SelroZo.IndividualDataSetTableAdapters.lanlafen_individualTableAdapter
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
