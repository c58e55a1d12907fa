<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TorroLor
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TorroLor))
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuSystemTray = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AfficherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsulterLesentretiensToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuSystemTray.SuspendLayout()
        Me.SuspendLayout()
        '
        'NotifyIcon
        '
        Me.NotifyIcon.ContextMenuStrip = Me.ContextMenuSystemTray
        Me.NotifyIcon.Icon = CType(resources.GetObject("NotifyIcon.Icon"), System.Drawing.Icon)
        Me.NotifyIcon.Text = "PrideLio Rappels"
        Me.NotifyIcon.Visible = True
        '
        'ContextMenuSystemTray
        '
        Me.ContextMenuSystemTray.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AfficherToolStripMenuItem, Me.ConsulterLesentretiensToolStripMenuItem, Me.ToolStripMenuItem1, Me.QuitterToolStripMenuItem})
        Me.ContextMenuSystemTray.Name = "ContextMenu"
        Me.ContextMenuSystemTray.Size = New System.Drawing.Size(198, 76)
        '
        'AfficherToolStripMenuItem
        '
        Me.AfficherToolStripMenuItem.Image = Global.TorroLor.My.Resources.Resources.montrer
        Me.AfficherToolStripMenuItem.Name = "AfficherToolStripMenuItem"
        Me.AfficherToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.AfficherToolStripMenuItem.Text = "&Ouvrir PrideLio"
        '
        'ConsulterLesentretiensToolStripMenuItem
        '
        Me.ConsulterLesentretiensToolStripMenuItem.Image = Global.TorroLor.My.Resources.Resources.entretien
        Me.ConsulterLesentretiensToolStripMenuItem.Name = "ConsulterLesentretiensToolStripMenuItem"
        Me.ConsulterLesentretiensToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ConsulterLesentretiensToolStripMenuItem.Text = "Consulter les &entretiens"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(194, 6)
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Image = Global.TorroLor.My.Resources.Resources.quitter
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.QuitterToolStripMenuItem.Text = "&Quitter"
        '
        'TorroLor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 158)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TorroLor"
        Me.Opacity = 0R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "PrideLio Rappels"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ContextMenuSystemTray.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuSystemTray As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AfficherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsulterLesentretiensToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
