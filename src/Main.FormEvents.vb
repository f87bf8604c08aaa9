' Handles the main MDI form's menu and toolbar events: exiting, showing or hiding the tool and
' status strips, and arranging child windows. A shared mbProcessing flag ties the exit paths to
' closing: Load clears it, and FormClosing refuses to close while it is True. Both exit handlers
' call Close first so that FormClosing gets its check before End runs.
Imports MySql.Data.MySqlClient


Partial Public Class Main

    Inherits System.Windows.Forms.Form

#Region "Menu and Toolbar and other miscellaneous Main Form click events"

    Private Sub ExitToolStripMenuItem_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles ExitToolStripMenuItem.Click

        Me.Close()
        ' If mbProcessing is True, FormClosing has cancelled the close, so End is skipped and the
        ' application keeps running; otherwise End stops the process at once.
        If Not mbProcessing Then End
    End Sub

    Private Sub ToolBarToolStripMenuItem_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles ToolBarToolStripMenuItem.Click

        ' Visibility follows the item's Checked state at the moment of the click.
        ToolStrip.Visible = ToolBarToolStripMenuItem.Checked
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles StatusBarToolStripMenuItem.Click

        StatusStrip.Visible = StatusBarToolStripMenuItem.Checked
    End Sub

    Private Sub CascadeToolStripMenuItem_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles CascadeToolStripMenuItem.Click

        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles TileVerticalToolStripMenuItem.Click

        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles TileHorizontalToolStripMenuItem.Click

        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ExitToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' End runs after Close whatever mbProcessing holds, so the application stops even if
        ' FormClosing cancelled the close.
        Me.Close()
        End
    End Sub

    Private Sub Main_FormClosing( _
        ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.FormClosingEventArgs) _
        Handles Me.FormClosing

        ' A beep and a cancelled close are all the user sees while processing is under way.
        If mbProcessing Then
            Beep()
            e.Cancel = True
        End If
    End Sub

    Private Sub Main_Load( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles MyBase.Load
        Me.Activate()
        gsAppVersion = "2.27"

        ' The version is appended to the designer title. For example, a title "LANLAFEN Data Manager"
        ' becomes "LANLAFEN Data Manager Version 2.27". Load runs once per form instance, so the
        ' suffix is added only once.
        Me.Text = Me.Text & " Version " & gsAppVersion
        ' Clearing the flag here lets the form be closed normally once loading is done.
        mbProcessing = False

        ' Pending window messages are processed so the activation and new title are painted before
        ' Load returns.
        System.Windows.Forms.Application.DoEvents()

    End Sub

#End Region

End Class
