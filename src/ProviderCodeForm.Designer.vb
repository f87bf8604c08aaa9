<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProviderCodeForm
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
        Dim IdcisasettingLabel As System.Windows.Forms.Label
        Dim Lanlafen_set_keyLabel As System.Windows.Forms.Label
        Dim Lanlafen_set_valueLabel As System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.IdcisasettingTextBox = New System.Windows.Forms.TextBox()
        Me.Lanlafen_settingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lanlafen_settings_pcDataSet = New SelroZo.lanlafen_settings_pcDataSet()
        Me.Lanlafen_set_keyTextBox = New System.Windows.Forms.TextBox()
        Me.Lanlafen_set_valueTextBox = New System.Windows.Forms.TextBox()
        Me.Lanlafen_settingsTableAdapter = New SelroZo.lanlafen_settings_pcDataSetTableAdapters.lanlafen_settingsTableAdapter()
        Me.TableAdapterManager = New SelroZo.lanlafen_settings_pcDataSetTableAdapters.TableAdapterManager()
        Me.CloseButton = New System.Windows.Forms.Button()
        IdcisasettingLabel = New System.Windows.Forms.Label()
        Lanlafen_set_keyLabel = New System.Windows.Forms.Label()
        Lanlafen_set_valueLabel = New System.Windows.Forms.Label()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Lanlafen_settingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lanlafen_settings_pcDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdcisasettingLabel
        '
        IdcisasettingLabel.AutoSize = True
        IdcisasettingLabel.Location = New System.Drawing.Point(49, 82)
        IdcisasettingLabel.Name = "IdcisasettingLabel"
        IdcisasettingLabel.Size = New System.Drawing.Size(68, 13)
        IdcisasettingLabel.TabIndex = 0
        IdcisasettingLabel.Text = "idcisasetting:"
        IdcisasettingLabel.Visible = False
        '
        'Lanlafen_set_keyLabel
        '
        Lanlafen_set_keyLabel.AutoSize = True
        Lanlafen_set_keyLabel.Location = New System.Drawing.Point(49, 108)
        Lanlafen_set_keyLabel.Name = "Lanlafen_set_keyLabel"
        Lanlafen_set_keyLabel.Size = New System.Drawing.Size(66, 13)
        Lanlafen_set_keyLabel.TabIndex = 2
        Lanlafen_set_keyLabel.Text = "lanlafen set key:"
        Lanlafen_set_keyLabel.Visible = False
        '
        'Lanlafen_set_valueLabel
        '
        Lanlafen_set_valueLabel.AutoSize = True
        Lanlafen_set_valueLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lanlafen_set_valueLabel.Location = New System.Drawing.Point(49, 47)
        Lanlafen_set_valueLabel.Name = "Lanlafen_set_valueLabel"
        Lanlafen_set_valueLabel.Size = New System.Drawing.Size(98, 16)
        Lanlafen_set_valueLabel.TabIndex = 4
        Lanlafen_set_valueLabel.Text = "Provider Code:"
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
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Ivory
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.CloseButton)
        Me.SplitContainer1.Panel2.Controls.Add(Me.SaveButton)
        Me.SplitContainer1.Panel2.Controls.Add(IdcisasettingLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.IdcisasettingTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Lanlafen_set_keyLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Lanlafen_set_keyTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Lanlafen_set_valueLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Lanlafen_set_valueTextBox)
        Me.SplitContainer1.Size = New System.Drawing.Size(484, 251)
        Me.SplitContainer1.SplitterDistance = 51
        Me.SplitContainer1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(238, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Provider Code Setup"
        '
        'SaveButton
        '
        Me.SaveButton.Image = My.Resources.Resources.disk
        Me.SaveButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveButton.Location = New System.Drawing.Point(220, 143)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(94, 27)
        Me.SaveButton.TabIndex = 6
        Me.SaveButton.Text = "&Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'IdcisasettingTextBox
        '
        Me.IdcisasettingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_settingsBindingSource, "idcisasetting", True))
        Me.IdcisasettingTextBox.Location = New System.Drawing.Point(130, 79)
        Me.IdcisasettingTextBox.Name = "IdcisasettingTextBox"
        Me.IdcisasettingTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdcisasettingTextBox.TabIndex = 1
        Me.IdcisasettingTextBox.Visible = False
        '
        'Lanlafen_settingsBindingSource
        '
        Me.Lanlafen_settingsBindingSource.DataMember = "lanlafen_settings"
        Me.Lanlafen_settingsBindingSource.DataSource = Me.Lanlafen_settings_pcDataSet
        '
        'Lanlafen_settings_pcDataSet
        '
        Me.Lanlafen_settings_pcDataSet.DataSetName = "lanlafen_settings_pcDataSet"
        Me.Lanlafen_settings_pcDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Lanlafen_set_keyTextBox
        '
        Me.Lanlafen_set_keyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_settingsBindingSource, "lanlafen_set_key", True))
        Me.Lanlafen_set_keyTextBox.Location = New System.Drawing.Point(130, 105)
        Me.Lanlafen_set_keyTextBox.Name = "Lanlafen_set_keyTextBox"
        Me.Lanlafen_set_keyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Lanlafen_set_keyTextBox.TabIndex = 3
        Me.Lanlafen_set_keyTextBox.Visible = False
        '
        'Lanlafen_set_valueTextBox
        '
        Me.Lanlafen_set_valueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Lanlafen_settingsBindingSource, "lanlafen_set_value", True))
        Me.Lanlafen_set_valueTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lanlafen_set_valueTextBox.Location = New System.Drawing.Point(164, 46)
        Me.Lanlafen_set_valueTextBox.MaxLength = 8
        Me.Lanlafen_set_valueTextBox.Name = "Lanlafen_set_valueTextBox"
        Me.Lanlafen_set_valueTextBox.Size = New System.Drawing.Size(150, 22)
        Me.Lanlafen_set_valueTextBox.TabIndex = 5
        '
        'Lanlafen_settingsTableAdapter
        '
        Me.Lanlafen_settingsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.lanlafen_settingsTableAdapter = Me.Lanlafen_settingsTableAdapter
        Me.TableAdapterManager.UpdateOrder = SelroZo.lanlafen_settings_pcDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CloseButton
        '
        Me.CloseButton.Image = My.Resources.Resources.application_go
        Me.CloseButton.Location = New System.Drawing.Point(329, 143)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(94, 27)
        Me.CloseButton.TabIndex = 7
        Me.CloseButton.Text = "  &Close"
        Me.CloseButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'ProviderCodeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 251)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "ProviderCodeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Provider Code Setup"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Lanlafen_settingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lanlafen_settings_pcDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lanlafen_settings_pcDataSet As SelroZo.lanlafen_settings_pcDataSet
    Friend WithEvents Lanlafen_settingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lanlafen_settingsTableAdapter As SelroZo.lanlafen_settings_pcDataSetTableAdapters.lanlafen_settingsTableAdapter
    Friend WithEvents TableAdapterManager As SelroZo.lanlafen_settings_pcDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IdcisasettingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lanlafen_set_keyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lanlafen_set_valueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
End Class
