<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEscargotListe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEscargotListe))
        Me.dgvEscargot = New Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup()
        Me.numIdEscargot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEtat = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colEtatString = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdMag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.magasin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdAqua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.aquarium = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomSci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sexe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.taille = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dateAchat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCauseDeces = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDatDeces = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.commentaire = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAjouter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiModifier = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiDupliquer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiTransferer = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbxListeEscargot = New System.Windows.Forms.GroupBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsBtnAjouter = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnModifier = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDupliquer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnSupprimer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnQuitter = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnTransfert = New System.Windows.Forms.ToolStripButton()
        CType(Me.dgvEscargot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.gbxListeEscargot.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvEscargot
        '
        Me.dgvEscargot.AllowUserToAddRows = False
        Me.dgvEscargot.AllowUserToDeleteRows = False
        Me.dgvEscargot.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.dgvEscargot.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvEscargot.CollapseIcon = My.Resources.Resources.CollapseIcon
        Me.dgvEscargot.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEscargot.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numIdEscargot, Me.colEtat, Me.colEtatString, Me.numIdMag, Me.magasin, Me.numIdAqua, Me.aquarium, Me.nom, Me.nomSci, Me.sexe, Me.taille, Me.prix, Me.dateAchat, Me.colCauseDeces, Me.colDatDeces, Me.commentaire, Me.statut})
        Me.dgvEscargot.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvEscargot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvEscargot.ExpandIcon = My.Resources.Resources.ExpandIcon
        Me.dgvEscargot.Location = New System.Drawing.Point(3, 16)
        Me.dgvEscargot.Name = "dgvEscargot"
        Me.dgvEscargot.ReadOnly = True
        Me.dgvEscargot.RowHeadersVisible = False
        Me.dgvEscargot.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvEscargot.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvEscargot.Size = New System.Drawing.Size(953, 436)
        Me.dgvEscargot.TabIndex = 0
        '
        'numIdEscargot
        '
        Me.numIdEscargot.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.numIdEscargot.HeaderText = "numIdPoisson"
        Me.numIdEscargot.Name = "numIdEscargot"
        Me.numIdEscargot.ReadOnly = True
        Me.numIdEscargot.Visible = False
        '
        'colEtat
        '
        Me.colEtat.HeaderText = ""
        Me.colEtat.Name = "colEtat"
        Me.colEtat.ReadOnly = True
        Me.colEtat.Width = 22
        '
        'colEtatString
        '
        Me.colEtatString.HeaderText = "Etat"
        Me.colEtatString.Name = "colEtatString"
        Me.colEtatString.ReadOnly = True
        Me.colEtatString.Visible = False
        '
        'numIdMag
        '
        Me.numIdMag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.numIdMag.HeaderText = "numIdMag"
        Me.numIdMag.Name = "numIdMag"
        Me.numIdMag.ReadOnly = True
        Me.numIdMag.Visible = False
        '
        'magasin
        '
        Me.magasin.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.magasin.HeaderText = "Magasin"
        Me.magasin.Name = "magasin"
        Me.magasin.ReadOnly = True
        Me.magasin.Width = 72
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
        Me.aquarium.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.aquarium.HeaderText = "Aquarium"
        Me.aquarium.Name = "aquarium"
        Me.aquarium.ReadOnly = True
        Me.aquarium.Width = 76
        '
        'nom
        '
        Me.nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.nom.HeaderText = "Nom"
        Me.nom.Name = "nom"
        Me.nom.ReadOnly = True
        Me.nom.Width = 54
        '
        'nomSci
        '
        Me.nomSci.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.nomSci.HeaderText = "Nom Scientifique"
        Me.nomSci.Name = "nomSci"
        Me.nomSci.ReadOnly = True
        Me.nomSci.Width = 103
        '
        'sexe
        '
        Me.sexe.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.sexe.HeaderText = "Sexe"
        Me.sexe.Name = "sexe"
        Me.sexe.ReadOnly = True
        Me.sexe.Width = 56
        '
        'taille
        '
        Me.taille.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.taille.HeaderText = "Taille"
        Me.taille.Name = "taille"
        Me.taille.ReadOnly = True
        Me.taille.Width = 57
        '
        'prix
        '
        Me.prix.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.prix.HeaderText = "Prix"
        Me.prix.Name = "prix"
        Me.prix.ReadOnly = True
        Me.prix.Width = 49
        '
        'dateAchat
        '
        Me.dateAchat.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.dateAchat.HeaderText = "Date d'achat"
        Me.dateAchat.MinimumWidth = 75
        Me.dateAchat.Name = "dateAchat"
        Me.dateAchat.ReadOnly = True
        Me.dateAchat.Width = 75
        '
        'colCauseDeces
        '
        Me.colCauseDeces.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.colCauseDeces.HeaderText = "Décès/retrait"
        Me.colCauseDeces.MinimumWidth = 75
        Me.colCauseDeces.Name = "colCauseDeces"
        Me.colCauseDeces.ReadOnly = True
        Me.colCauseDeces.Width = 75
        '
        'colDatDeces
        '
        Me.colDatDeces.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.colDatDeces.HeaderText = "Date décès/retrait"
        Me.colDatDeces.MinimumWidth = 75
        Me.colDatDeces.Name = "colDatDeces"
        Me.colDatDeces.ReadOnly = True
        Me.colDatDeces.Width = 75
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
        'gbxListeEscargot
        '
        Me.gbxListeEscargot.Controls.Add(Me.dgvEscargot)
        Me.gbxListeEscargot.Controls.Add(Me.ToolStrip1)
        Me.gbxListeEscargot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxListeEscargot.Location = New System.Drawing.Point(0, 0)
        Me.gbxListeEscargot.Name = "gbxListeEscargot"
        Me.gbxListeEscargot.Size = New System.Drawing.Size(959, 488)
        Me.gbxListeEscargot.TabIndex = 0
        Me.gbxListeEscargot.TabStop = False
        Me.gbxListeEscargot.Text = "Listes des escargots"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightBlue
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnAjouter, Me.tsBtnModifier, Me.tsBtnDupliquer, Me.tsBtnSupprimer, Me.tsBtnQuitter, Me.tsBtnTransfert})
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
        'frmEscargotListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(959, 512)
        Me.Controls.Add(Me.gbxListeEscargot)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEscargotListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste des escargots"
        Me.Controls.SetChildIndex(Me.gbxListeEscargot, 0)
        CType(Me.dgvEscargot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.gbxListeEscargot.ResumeLayout(False)
        Me.gbxListeEscargot.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvEscargot As Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup
    Friend WithEvents gbxListeEscargot As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsBtnAjouter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnModifier As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnDupliquer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnSupprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnQuitter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnTransfert As System.Windows.Forms.ToolStripButton
    Friend WithEvents numIdEscargot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEtat As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents colEtatString As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numIdMag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents magasin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numIdAqua As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents aquarium As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomSci As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sexe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents taille As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prix As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dateAchat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCauseDeces As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDatDeces As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents commentaire As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents statut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiAjouter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiModifier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDupliquer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiTransferer As System.Windows.Forms.ToolStripMenuItem
End Class
