<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmDiaporamaListe
    Inherits Presentation.FormBase

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDiaporamaListe))
        Me.dgvPhotos = New Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup()
        Me.numIdPhoto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdAqua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.aquarium = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.datePhoto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.commentaire = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAjouter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiModifier = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiDupliquer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiTransferer = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbxListePhoto = New System.Windows.Forms.GroupBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsBtnAjouter = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnModifier = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDupliquer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnSupprimer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnQuitter = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnTransfert = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDiaporama = New System.Windows.Forms.ToolStripButton()
        CType(Me.dgvPhotos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.gbxListePhoto.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvPhotos
        '
        Me.dgvPhotos.AllowUserToAddRows = False
        Me.dgvPhotos.AllowUserToDeleteRows = False
        Me.dgvPhotos.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.dgvPhotos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvPhotos.CollapseIcon = My.Resources.Resources.CollapseIcon
        Me.dgvPhotos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPhotos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numIdPhoto, Me.numIdAqua, Me.aquarium, Me.datePhoto, Me.commentaire, Me.statut})
        Me.dgvPhotos.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvPhotos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPhotos.ExpandIcon = My.Resources.Resources.ExpandIcon
        Me.dgvPhotos.Location = New System.Drawing.Point(3, 16)
        Me.dgvPhotos.Name = "dgvPhotos"
        Me.dgvPhotos.ReadOnly = True
        Me.dgvPhotos.RowHeadersVisible = False
        Me.dgvPhotos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvPhotos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPhotos.Size = New System.Drawing.Size(953, 436)
        Me.dgvPhotos.TabIndex = 0
        '
        'numIdPhoto
        '
        Me.numIdPhoto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.numIdPhoto.HeaderText = "numIdPhoto"
        Me.numIdPhoto.Name = "numIdPhoto"
        Me.numIdPhoto.ReadOnly = True
        Me.numIdPhoto.Visible = False
        '
        'numIdAqua
        '
        Me.numIdAqua.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.numIdAqua.HeaderText = "numIdAqua"
        Me.numIdAqua.Name = "numIdAqua"
        Me.numIdAqua.ReadOnly = True
        Me.numIdAqua.Visible = False
        '
        'aquarium
        '
        Me.aquarium.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.aquarium.HeaderText = "Aquarium"
        Me.aquarium.Name = "aquarium"
        Me.aquarium.ReadOnly = True
        Me.aquarium.Width = 76
        '
        'datePhoto
        '
        Me.datePhoto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.datePhoto.HeaderText = "Date"
        Me.datePhoto.MinimumWidth = 75
        Me.datePhoto.Name = "datePhoto"
        Me.datePhoto.ReadOnly = True
        Me.datePhoto.Width = 75
        '
        'commentaire
        '
        Me.commentaire.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.commentaire.HeaderText = "Commentaires"
        Me.commentaire.Name = "commentaire"
        Me.commentaire.ReadOnly = True
        '
        'statut
        '
        Me.statut.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.statut.HeaderText = "statut"
        Me.statut.Name = "statut"
        Me.statut.ReadOnly = True
        Me.statut.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAjouter, Me.tsmiModifier, Me.tsmiDupliquer, Me.tsmiSupprimer, Me.tsmiTransferer})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(130, 114)
        '
        'tsmiAjouter
        '
        Me.tsmiAjouter.Image = My.Resources.Resources.ajouter
        Me.tsmiAjouter.Name = "tsmiAjouter"
        Me.tsmiAjouter.Size = New System.Drawing.Size(129, 22)
        Me.tsmiAjouter.Text = "&Ajouter"
        '
        'tsmiModifier
        '
        Me.tsmiModifier.Image = My.Resources.Resources.modifier
        Me.tsmiModifier.Name = "tsmiModifier"
        Me.tsmiModifier.Size = New System.Drawing.Size(129, 22)
        Me.tsmiModifier.Text = "&Modifier"
        '
        'tsmiDupliquer
        '
        Me.tsmiDupliquer.Image = My.Resources.Resources.dupliquer16x16
        Me.tsmiDupliquer.Name = "tsmiDupliquer"
        Me.tsmiDupliquer.Size = New System.Drawing.Size(129, 22)
        Me.tsmiDupliquer.Text = "&Dupliquer"
        '
        'tsmiSupprimer
        '
        Me.tsmiSupprimer.Image = My.Resources.Resources.supprimer
        Me.tsmiSupprimer.Name = "tsmiSupprimer"
        Me.tsmiSupprimer.Size = New System.Drawing.Size(129, 22)
        Me.tsmiSupprimer.Text = "&Supprimer"
        '
        'tsmiTransferer
        '
        Me.tsmiTransferer.Image = My.Resources.Resources.transfert
        Me.tsmiTransferer.Name = "tsmiTransferer"
        Me.tsmiTransferer.Size = New System.Drawing.Size(129, 22)
        Me.tsmiTransferer.Text = "&Transférer"
        '
        'gbxListePhoto
        '
        Me.gbxListePhoto.Controls.Add(Me.dgvPhotos)
        Me.gbxListePhoto.Controls.Add(Me.ToolStrip1)
        Me.gbxListePhoto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxListePhoto.Location = New System.Drawing.Point(0, 0)
        Me.gbxListePhoto.Name = "gbxListePhoto"
        Me.gbxListePhoto.Size = New System.Drawing.Size(959, 488)
        Me.gbxListePhoto.TabIndex = 0
        Me.gbxListePhoto.TabStop = False
        Me.gbxListePhoto.Text = "Liste des photos"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightBlue
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnAjouter, Me.tsBtnModifier, Me.tsBtnDupliquer, Me.tsBtnSupprimer, Me.tsBtnQuitter, Me.tsBtnTransfert, Me.tsBtnDiaporama})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 452)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(953, 33)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsBtnAjouter
        '
        Me.tsBtnAjouter.Image = My.Resources.Resources.ajouter
        Me.tsBtnAjouter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnAjouter.Name = "tsBtnAjouter"
        Me.tsBtnAjouter.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnAjouter.Size = New System.Drawing.Size(76, 30)
        Me.tsBtnAjouter.Text = "&Ajouter"
        '
        'tsBtnModifier
        '
        Me.tsBtnModifier.Image = My.Resources.Resources.modifier
        Me.tsBtnModifier.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnModifier.Name = "tsBtnModifier"
        Me.tsBtnModifier.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnModifier.Size = New System.Drawing.Size(82, 30)
        Me.tsBtnModifier.Text = "&Modifier"
        '
        'tsBtnDupliquer
        '
        Me.tsBtnDupliquer.Image = My.Resources.Resources.dupliquer16x16
        Me.tsBtnDupliquer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnDupliquer.Name = "tsBtnDupliquer"
        Me.tsBtnDupliquer.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnDupliquer.Size = New System.Drawing.Size(89, 30)
        Me.tsBtnDupliquer.Text = "&Dupliquer"
        '
        'tsBtnSupprimer
        '
        Me.tsBtnSupprimer.Image = My.Resources.Resources.supprimer
        Me.tsBtnSupprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnSupprimer.Name = "tsBtnSupprimer"
        Me.tsBtnSupprimer.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnSupprimer.Size = New System.Drawing.Size(92, 30)
        Me.tsBtnSupprimer.Text = "&Supprimer"
        '
        'tsBtnQuitter
        '
        Me.tsBtnQuitter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsBtnQuitter.Image = My.Resources.Resources.quitter
        Me.tsBtnQuitter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnQuitter.Name = "tsBtnQuitter"
        Me.tsBtnQuitter.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnQuitter.Size = New System.Drawing.Size(74, 30)
        Me.tsBtnQuitter.Text = "&Quitter"
        '
        'tsBtnTransfert
        '
        Me.tsBtnTransfert.Image = My.Resources.Resources.transfert
        Me.tsBtnTransfert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnTransfert.Name = "tsBtnTransfert"
        Me.tsBtnTransfert.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnTransfert.Size = New System.Drawing.Size(89, 30)
        Me.tsBtnTransfert.Text = "&Transférer"
        Me.tsBtnTransfert.ToolTipText = "Transférer un ou plusieurs élément(s) d'un aquarium vers un autre"
        '
        'tsBtnDiaporama
        '
        Me.tsBtnDiaporama.Image = My.Resources.Resources.film16
        Me.tsBtnDiaporama.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnDiaporama.Name = "tsBtnDiaporama"
        Me.tsBtnDiaporama.Size = New System.Drawing.Size(85, 30)
        Me.tsBtnDiaporama.Text = "Diaporama"
        '
        'frmDiaporamaListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(959, 512)
        Me.Controls.Add(Me.gbxListePhoto)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDiaporamaListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste des photos"
        Me.Controls.SetChildIndex(Me.gbxListePhoto, 0)
        CType(Me.dgvPhotos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.gbxListePhoto.ResumeLayout(False)
        Me.gbxListePhoto.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dgvPhotos As Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup
    Friend WithEvents gbxListePhoto As GroupBox
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsBtnAjouter As ToolStripButton
    Friend WithEvents tsBtnModifier As ToolStripButton
    Friend WithEvents tsBtnDupliquer As ToolStripButton
    Friend WithEvents tsBtnSupprimer As ToolStripButton
    Friend WithEvents tsBtnQuitter As ToolStripButton
    Friend WithEvents tsBtnTransfert As ToolStripButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents tsmiAjouter As ToolStripMenuItem
    Friend WithEvents tsmiModifier As ToolStripMenuItem
    Friend WithEvents tsmiDupliquer As ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As ToolStripMenuItem
    Friend WithEvents tsmiTransferer As ToolStripMenuItem
    Friend WithEvents numIdPhoto As DataGridViewTextBoxColumn
    Friend WithEvents numIdAqua As DataGridViewTextBoxColumn
    Friend WithEvents aquarium As DataGridViewTextBoxColumn
    Friend WithEvents datePhoto As DataGridViewTextBoxColumn
    Friend WithEvents commentaire As DataGridViewTextBoxColumn
    Friend WithEvents statut As DataGridViewTextBoxColumn
    Friend WithEvents tsBtnDiaporama As ToolStripButton
End Class
