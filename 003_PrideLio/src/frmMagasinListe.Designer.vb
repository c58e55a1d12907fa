<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMagasinListe
    Inherits PrideLio.Presentation.FormBase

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMagasinListe))
        Me.dgvMagasin2 = New Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup()
        Me.colFavoris = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colFavorisString = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdMag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.adresse1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.adresse2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codePostal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ville = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pays = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.telephone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.url = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vpc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.horaire = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.notePerso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.commentaire = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAjouter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiModifier = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiDupliquer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiFavoris = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbxListeMagasin = New System.Windows.Forms.GroupBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsBtnAjouter = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnModifier = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDupliquer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnSupprimer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnQuitter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsBtnFavoris = New System.Windows.Forms.ToolStripButton()
        Me.btnReinitialiser = New System.Windows.Forms.Button()
        Me.lblRch = New System.Windows.Forms.Label()
        Me.txtRch = New System.Windows.Forms.TextBox()
        Me.chkAfficherFavoris = New System.Windows.Forms.CheckBox()
        CType(Me.dgvMagasin2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.gbxListeMagasin.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvMagasin2
        '
        Me.dgvMagasin2.AllowUserToAddRows = False
        Me.dgvMagasin2.AllowUserToDeleteRows = False
        Me.dgvMagasin2.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.dgvMagasin2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMagasin2.CollapseIcon = My.Resources.Resources.CollapseIcon
        Me.dgvMagasin2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMagasin2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colFavoris, Me.colFavorisString, Me.numIdMag, Me.nom, Me.adresse1, Me.adresse2, Me.codePostal, Me.ville, Me.pays, Me.telephone, Me.fax, Me.url, Me.vpc, Me.horaire, Me.notePerso, Me.commentaire, Me.statut})
        Me.dgvMagasin2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvMagasin2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMagasin2.ExpandIcon = My.Resources.Resources.ExpandIcon
        Me.dgvMagasin2.Location = New System.Drawing.Point(3, 16)
        Me.dgvMagasin2.Name = "dgvMagasin2"
        Me.dgvMagasin2.ReadOnly = True
        Me.dgvMagasin2.RowHeadersVisible = False
        Me.dgvMagasin2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvMagasin2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMagasin2.Size = New System.Drawing.Size(953, 394)
        Me.dgvMagasin2.TabIndex = 0
        '
        'colFavoris
        '
        Me.colFavoris.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colFavoris.HeaderText = "Favoris"
        Me.colFavoris.Name = "colFavoris"
        Me.colFavoris.ReadOnly = True
        Me.colFavoris.Width = 50
        '
        'colFavorisString
        '
        Me.colFavorisString.HeaderText = "Favoris"
        Me.colFavorisString.Name = "colFavorisString"
        Me.colFavorisString.ReadOnly = True
        Me.colFavorisString.Visible = False
        '
        'numIdMag
        '
        Me.numIdMag.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.numIdMag.HeaderText = "numIdMag"
        Me.numIdMag.Name = "numIdMag"
        Me.numIdMag.ReadOnly = True
        Me.numIdMag.Visible = False
        '
        'nom
        '
        Me.nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.nom.HeaderText = "Nom"
        Me.nom.Name = "nom"
        Me.nom.ReadOnly = True
        Me.nom.Width = 54
        '
        'adresse1
        '
        Me.adresse1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.adresse1.HeaderText = "Adresse"
        Me.adresse1.Name = "adresse1"
        Me.adresse1.ReadOnly = True
        Me.adresse1.Width = 70
        '
        'adresse2
        '
        Me.adresse2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.adresse2.HeaderText = "Adresse Suite"
        Me.adresse2.Name = "adresse2"
        Me.adresse2.ReadOnly = True
        Me.adresse2.Width = 89
        '
        'codePostal
        '
        Me.codePostal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.codePostal.HeaderText = "Code Postal"
        Me.codePostal.Name = "codePostal"
        Me.codePostal.ReadOnly = True
        Me.codePostal.Width = 82
        '
        'ville
        '
        Me.ville.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ville.HeaderText = "Ville"
        Me.ville.Name = "ville"
        Me.ville.ReadOnly = True
        Me.ville.Width = 51
        '
        'pays
        '
        Me.pays.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.pays.HeaderText = "Pays"
        Me.pays.Name = "pays"
        Me.pays.ReadOnly = True
        Me.pays.Width = 55
        '
        'telephone
        '
        Me.telephone.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.telephone.HeaderText = "Téléphone"
        Me.telephone.Name = "telephone"
        Me.telephone.ReadOnly = True
        Me.telephone.Width = 83
        '
        'fax
        '
        Me.fax.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.fax.HeaderText = "Fax"
        Me.fax.Name = "fax"
        Me.fax.ReadOnly = True
        Me.fax.Width = 49
        '
        'url
        '
        Me.url.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.url.HeaderText = "Adresse Internet"
        Me.url.Name = "url"
        Me.url.ReadOnly = True
        '
        'vpc
        '
        Me.vpc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.vpc.HeaderText = "Vente par correspondance"
        Me.vpc.Name = "vpc"
        Me.vpc.ReadOnly = True
        Me.vpc.Width = 144
        '
        'horaire
        '
        Me.horaire.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.horaire.HeaderText = "Horaires"
        Me.horaire.Name = "horaire"
        Me.horaire.ReadOnly = True
        Me.horaire.Width = 71
        '
        'notePerso
        '
        Me.notePerso.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.notePerso.HeaderText = "Note Personnelle"
        Me.notePerso.Name = "notePerso"
        Me.notePerso.ReadOnly = True
        Me.notePerso.Width = 104
        '
        'commentaire
        '
        Me.commentaire.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.commentaire.HeaderText = "Commentaires"
        Me.commentaire.Name = "commentaire"
        Me.commentaire.ReadOnly = True
        Me.commentaire.Width = 98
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
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAjouter, Me.tsmiModifier, Me.tsmiDupliquer, Me.tsmiSupprimer, Me.ToolStripSeparator2, Me.tsmiFavoris})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(130, 120)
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(126, 6)
        '
        'tsmiFavoris
        '
        Me.tsmiFavoris.Image = My.Resources.Resources.favoris
        Me.tsmiFavoris.Name = "tsmiFavoris"
        Me.tsmiFavoris.Size = New System.Drawing.Size(129, 22)
        Me.tsmiFavoris.Text = "&Favoris"
        '
        'gbxListeMagasin
        '
        Me.gbxListeMagasin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxListeMagasin.Controls.Add(Me.dgvMagasin2)
        Me.gbxListeMagasin.Controls.Add(Me.ToolStrip1)
        Me.gbxListeMagasin.Location = New System.Drawing.Point(0, 42)
        Me.gbxListeMagasin.Name = "gbxListeMagasin"
        Me.gbxListeMagasin.Size = New System.Drawing.Size(959, 446)
        Me.gbxListeMagasin.TabIndex = 0
        Me.gbxListeMagasin.TabStop = False
        Me.gbxListeMagasin.Text = "Listes de Magasins"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightBlue
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnAjouter, Me.tsBtnModifier, Me.tsBtnDupliquer, Me.tsBtnSupprimer, Me.tsBtnQuitter, Me.ToolStripSeparator1, Me.tsBtnFavoris})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 410)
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 33)
        '
        'tsBtnFavoris
        '
        Me.tsBtnFavoris.Image = My.Resources.Resources.favoris
        Me.tsBtnFavoris.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnFavoris.Name = "tsBtnFavoris"
        Me.tsBtnFavoris.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnFavoris.Size = New System.Drawing.Size(74, 30)
        Me.tsBtnFavoris.Text = "&Favoris"
        '
        'btnReinitialiser
        '
        Me.btnReinitialiser.Image = My.Resources.Resources.Refresh
        Me.btnReinitialiser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReinitialiser.Location = New System.Drawing.Point(254, 6)
        Me.btnReinitialiser.Name = "btnReinitialiser"
        Me.btnReinitialiser.Size = New System.Drawing.Size(88, 30)
        Me.btnReinitialiser.TabIndex = 48
        Me.btnReinitialiser.Text = "&Ré&initialiser"
        Me.btnReinitialiser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReinitialiser.UseVisualStyleBackColor = True
        '
        'lblRch
        '
        Me.lblRch.AutoSize = True
        Me.lblRch.Location = New System.Drawing.Point(12, 15)
        Me.lblRch.Name = "lblRch"
        Me.lblRch.Size = New System.Drawing.Size(69, 13)
        Me.lblRch.TabIndex = 2
        Me.lblRch.Text = "Recherche : "
        '
        'txtRch
        '
        Me.txtRch.Location = New System.Drawing.Point(87, 12)
        Me.txtRch.Name = "txtRch"
        Me.txtRch.Size = New System.Drawing.Size(161, 20)
        Me.txtRch.TabIndex = 1
        '
        'chkAfficherFavoris
        '
        Me.chkAfficherFavoris.AutoSize = True
        Me.chkAfficherFavoris.Location = New System.Drawing.Point(358, 14)
        Me.chkAfficherFavoris.Name = "chkAfficherFavoris"
        Me.chkAfficherFavoris.Size = New System.Drawing.Size(163, 17)
        Me.chkAfficherFavoris.TabIndex = 53
        Me.chkAfficherFavoris.Text = "Afficher seulement les favoris"
        Me.chkAfficherFavoris.UseVisualStyleBackColor = True
        '
        'frmMagasinListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(959, 512)
        Me.Controls.Add(Me.chkAfficherFavoris)
        Me.Controls.Add(Me.btnReinitialiser)
        Me.Controls.Add(Me.lblRch)
        Me.Controls.Add(Me.txtRch)
        Me.Controls.Add(Me.gbxListeMagasin)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMagasinListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste des Magasins"
        Me.Controls.SetChildIndex(Me.gbxListeMagasin, 0)
        Me.Controls.SetChildIndex(Me.txtRch, 0)
        Me.Controls.SetChildIndex(Me.lblRch, 0)
        Me.Controls.SetChildIndex(Me.btnReinitialiser, 0)
        Me.Controls.SetChildIndex(Me.chkAfficherFavoris, 0)
        CType(Me.dgvMagasin2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.gbxListeMagasin.ResumeLayout(False)
        Me.gbxListeMagasin.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvMagasin2 As Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup
    Friend WithEvents gbxListeMagasin As System.Windows.Forms.GroupBox
    Friend WithEvents NumIdMagasinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomMagasinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProduitsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotePersoMagasinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentaireMagasinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblRch As System.Windows.Forms.Label
    Friend WithEvents txtRch As System.Windows.Forms.TextBox
    Friend WithEvents btnReinitialiser As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsBtnAjouter As ToolStripButton
    Friend WithEvents tsBtnModifier As ToolStripButton
    Friend WithEvents tsBtnDupliquer As ToolStripButton
    Friend WithEvents tsBtnSupprimer As ToolStripButton
    Friend WithEvents tsBtnQuitter As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents tsBtnFavoris As ToolStripButton
    Friend WithEvents chkAfficherFavoris As CheckBox
    Friend WithEvents colFavoris As DataGridViewImageColumn
    Friend WithEvents colFavorisString As DataGridViewTextBoxColumn
    Friend WithEvents numIdMag As DataGridViewTextBoxColumn
    Friend WithEvents nom As DataGridViewTextBoxColumn
    Friend WithEvents adresse1 As DataGridViewTextBoxColumn
    Friend WithEvents adresse2 As DataGridViewTextBoxColumn
    Friend WithEvents codePostal As DataGridViewTextBoxColumn
    Friend WithEvents ville As DataGridViewTextBoxColumn
    Friend WithEvents pays As DataGridViewTextBoxColumn
    Friend WithEvents telephone As DataGridViewTextBoxColumn
    Friend WithEvents fax As DataGridViewTextBoxColumn
    Friend WithEvents url As DataGridViewTextBoxColumn
    Friend WithEvents vpc As DataGridViewTextBoxColumn
    Friend WithEvents horaire As DataGridViewTextBoxColumn
    Friend WithEvents notePerso As DataGridViewTextBoxColumn
    Friend WithEvents commentaire As DataGridViewTextBoxColumn
    Friend WithEvents statut As DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents tsmiAjouter As ToolStripMenuItem
    Friend WithEvents tsmiModifier As ToolStripMenuItem
    Friend WithEvents tsmiDupliquer As ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents tsmiFavoris As ToolStripMenuItem
End Class
