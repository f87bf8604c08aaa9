' Partial half of the application's main Windows Forms window. It declares its toolbar buttons,
' menu items, separators, status-bar labels, progress bar and a users data trio (binding source,
' typed dataset, table adapter) as WithEvents fields, so handler methods in this class can attach
' through Handles clauses. Two private flags hold loading and processing state. The constructor
' builds the form through InitializeComponent, and Dispose releases the components container
' before letting the base Form tear down.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from anywhere in the assembly. WithEvents means any
    ''' reassignment of a field moves its Handles subscriptions to the new object.
    ''' </summary>
    Friend WithEvents FooterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents AppStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents AppProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents CopyrightToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents AppActivationToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' These three are components, not visible controls, and are declared WithEvents like the
    ''' controls so their events can also be handled here.
    ''' </summary>
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserLookupDataSet As SelroZo.UserLookupDataSet
    Friend WithEvents UsersTableAdapter As SelroZo.UserLookupDataSetTableAdapters.usersTableAdapter
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditHeaderToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditFooterToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditIndividualToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditContractToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewCreditReportToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GenLANLAFENFileToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetupLANLAFENDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackupLANLAFENDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreLANLAFENDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupLANLAFENToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NegaEventsToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportClientsExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportExcelLoansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImportExcelClientsToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImportExcelLoansToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Field initializers run before the constructor body, so this flag is already True while
    ''' InitializeComponent builds the controls. It stays True until other code sets it to False.
    ''' </summary>
    Private mbFormLoading As Boolean = True
    ''' <summary>
    ''' Unlike mbFormLoading, this flag has no initializer and so starts False.
    ''' </summary>
    Private mbProcessing As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form is disposed even if disposing the components
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects must not be touched. components is Nothing if no container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases the window handle and disposes the child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
