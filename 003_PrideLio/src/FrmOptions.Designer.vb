<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOptions
    Inherits Global.PrideLio.Presentation.FormBase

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tlpOptions = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlBoutons = New System.Windows.Forms.Panel()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.pnlBoutons.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpOptions
        '
        Me.tlpOptions.AutoScroll = True
        Me.tlpOptions.ColumnCount = 2
        Me.tlpOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.tlpOptions.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpOptions.Name = "tlpOptions"
        Me.tlpOptions.Padding = New System.Windows.Forms.Padding(6)
        Me.tlpOptions.TabIndex = 0
        '
        'pnlBoutons
        '
        Me.pnlBoutons.Controls.Add(Me.btnEnregistrer)
        Me.pnlBoutons.Controls.Add(Me.btnQuitter)
        Me.pnlBoutons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBoutons.Name = "pnlBoutons"
        Me.pnlBoutons.Size = New System.Drawing.Size(484, 40)
        Me.pnlBoutons.TabIndex = 1
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnregistrer.Image = Global.PrideLio.My.Resources.Resources.enregistrer
        Me.btnEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnregistrer.Location = New System.Drawing.Point(290, 5)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(100, 30)
        Me.btnEnregistrer.TabIndex = 0
        Me.btnEnregistrer.Text = "Enregistrer"
        Me.btnEnregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnQuitter
        '
        Me.btnQuitter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Image = Global.PrideLio.My.Resources.Resources.quitter
        Me.btnQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuitter.Location = New System.Drawing.Point(396, 5)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(80, 30)
        Me.btnQuitter.TabIndex = 1
        Me.btnQuitter.Text = "Quitter"
        Me.btnQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrmOptions
        '
        Me.CancelButton = Me.btnQuitter
        Me.ClientSize = New System.Drawing.Size(484, 620)
        Me.Controls.Add(Me.tlpOptions)
        Me.Controls.Add(Me.pnlBoutons)
        Me.Icon = New System.Drawing.Icon(Global.PrideLio.My.Resources.Resources.PrideLio_all256, New System.Drawing.Size(32, 32))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.Controls.SetChildIndex(Me.pnlBoutons, 0)
        Me.Controls.SetChildIndex(Me.tlpOptions, 0)
        Me.pnlBoutons.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpOptions As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlBoutons As System.Windows.Forms.Panel
    Friend WithEvents btnEnregistrer As System.Windows.Forms.Button
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
End Class
