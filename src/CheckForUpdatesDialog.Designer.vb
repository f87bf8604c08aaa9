<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CheckForUpdatesDialog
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.pBar = New System.Windows.Forms.ProgressBar()
        Me.PercLabel = New System.Windows.Forms.Label()
        Me.CheckforUpdatesButton = New System.Windows.Forms.Button()
        Me.bWorker = New System.ComponentModel.BackgroundWorker()
        Me.FileLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.FileLabel)
        Me.Panel1.Controls.Add(Me.StatusLabel)
        Me.Panel1.Controls.Add(Me.pBar)
        Me.Panel1.Controls.Add(Me.PercLabel)
        Me.Panel1.Controls.Add(Me.CheckforUpdatesButton)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(429, 157)
        Me.Panel1.TabIndex = 0
        '
        'StatusLabel
        '
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(32, 50)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(384, 25)
        Me.StatusLabel.TabIndex = 4
        Me.StatusLabel.Text = "Checking for updates,  please wait..."
        '
        'pBar
        '
        Me.pBar.Location = New System.Drawing.Point(30, 107)
        Me.pBar.Name = "pBar"
        Me.pBar.Size = New System.Drawing.Size(324, 20)
        Me.pBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pBar.TabIndex = 3
        '
        'PercLabel
        '
        Me.PercLabel.AutoSize = True
        Me.PercLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PercLabel.Location = New System.Drawing.Point(360, 107)
        Me.PercLabel.Name = "PercLabel"
        Me.PercLabel.Size = New System.Drawing.Size(23, 20)
        Me.PercLabel.TabIndex = 2
        Me.PercLabel.Text = "%"
        '
        'CheckforUpdatesButton
        '
        Me.CheckforUpdatesButton.Location = New System.Drawing.Point(151, 11)
        Me.CheckforUpdatesButton.Name = "CheckforUpdatesButton"
        Me.CheckforUpdatesButton.Size = New System.Drawing.Size(124, 27)
        Me.CheckforUpdatesButton.TabIndex = 1
        Me.CheckforUpdatesButton.Text = "Check for Updates"
        Me.CheckforUpdatesButton.UseVisualStyleBackColor = True
        Me.CheckforUpdatesButton.Visible = False
        '
        'bWorker
        '
        Me.bWorker.WorkerReportsProgress = True
        '
        'FileLabel
        '
        Me.FileLabel.AutoSize = True
        Me.FileLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileLabel.Location = New System.Drawing.Point(32, 75)
        Me.FileLabel.Name = "FileLabel"
        Me.FileLabel.Size = New System.Drawing.Size(39, 16)
        Me.FileLabel.TabIndex = 5
        Me.FileLabel.Text = "File:  "
        Me.FileLabel.Visible = False
        '
        'CheckForUpdatesDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(429, 157)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CheckForUpdatesDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Check for Updates"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckforUpdatesButton As System.Windows.Forms.Button
    Friend WithEvents bWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents PercLabel As System.Windows.Forms.Label
    Friend WithEvents pBar As System.Windows.Forms.ProgressBar
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents FileLabel As System.Windows.Forms.Label
End Class
