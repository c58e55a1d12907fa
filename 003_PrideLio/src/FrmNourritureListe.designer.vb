<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNourritureListe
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmNourritureListe))
        Me.dgvNourriture = New Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAjouter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiModifier = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiDupliquer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiFavoris = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbxListeNourriture = New System.Windows.Forms.GroupBox()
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
        Me.colFavoris = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colFavorisString = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdNourriture = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdMarque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.libMarque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.espece = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.notePerso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.commentaire = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvNourriture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.gbxListeNourriture.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvNourriture
        '
        Me.dgvNourriture.AllowUserToAddRows = False
        Me.dgvNourriture.AllowUserToDeleteRows = False
        Me.dgvNourriture.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Lavender
        Me.dgvNourriture.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvNourriture.CollapseIcon = Global.PrideLio.My.Resources.Resources.CollapseIcon
        Me.dgvNourriture.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvNourriture.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colFavoris, Me.colFavorisString, Me.numIdNourriture, Me.numIdMarque, Me.libMarque, Me.Nom, Me.type, Me.espece, Me.notePerso, Me.commentaire, Me.statut})
        Me.dgvNourriture.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvNourriture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvNourriture.ExpandIcon = Global.PrideLio.My.Resources.Resources.ExpandIcon
        Me.dgvNourriture.Location = New System.Drawing.Point(3, 16)
        Me.dgvNourriture.Name = "dgvNourriture"
        Me.dgvNourriture.ReadOnly = True
        Me.dgvNourriture.RowHeadersVisible = False
        Me.dgvNourriture.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvNourriture.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvNourriture.Size = New System.Drawing.Size(953, 394)
        Me.dgvNourriture.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAjouter, Me.tsmiModifier, Me.tsmiDupliquer, Me.tsmiSupprimer, Me.ToolStripSeparator2, Me.tsmiFavoris})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(130, 120)
        '
        'tsmiAjouter
        '
        Me.tsmiAjouter.Image = Global.PrideLio.My.Resources.Resources.ajouter
        Me.tsmiAjouter.Name = "tsmiAjouter"
        Me.tsmiAjouter.Size = New System.Drawing.Size(129, 22)
        Me.tsmiAjouter.Text = "&Ajouter"
        '
        'tsmiModifier
        '
        Me.tsmiModifier.Image = Global.PrideLio.My.Resources.Resources.modifier
        Me.tsmiModifier.Name = "tsmiModifier"
        Me.tsmiModifier.Size = New System.Drawing.Size(129, 22)
        Me.tsmiModifier.Text = "&Modifier"
        '
        'tsmiDupliquer
        '
        Me.tsmiDupliquer.Image = Global.PrideLio.My.Resources.Resources.dupliquer16x16
        Me.tsmiDupliquer.Name = "tsmiDupliquer"
        Me.tsmiDupliquer.Size = New System.Drawing.Size(129, 22)
        Me.tsmiDupliquer.Text = "&Dupliquer"
        '
        'tsmiSupprimer
        '
        Me.tsmiSupprimer.Image = Global.PrideLio.My.Resources.Resources.supprimer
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
        Me.tsmiFavoris.Image = Global.PrideLio.My.Resources.Resources.favoris
        Me.tsmiFavoris.Name = "tsmiFavoris"
        Me.tsmiFavoris.Size = New System.Drawing.Size(129, 22)
        Me.tsmiFavoris.Text = "&Favoris"
        '
        'gbxListeNourriture
        '
        Me.gbxListeNourriture.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxListeNourriture.Controls.Add(Me.dgvNourriture)
        Me.gbxListeNourriture.Controls.Add(Me.ToolStrip1)
        Me.gbxListeNourriture.Location = New System.Drawing.Point(0, 42)
        Me.gbxListeNourriture.Name = "gbxListeNourriture"
        Me.gbxListeNourriture.Size = New System.Drawing.Size(959, 446)
        Me.gbxListeNourriture.TabIndex = 0
        Me.gbxListeNourriture.TabStop = False
        Me.gbxListeNourriture.Text = "Listes des alimentations"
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
        Me.tsBtnAjouter.Image = Global.PrideLio.My.Resources.Resources.ajouter
        Me.tsBtnAjouter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnAjouter.Name = "tsBtnAjouter"
        Me.tsBtnAjouter.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnAjouter.Size = New System.Drawing.Size(76, 30)
        Me.tsBtnAjouter.Text = "&Ajouter"
        '
        'tsBtnModifier
        '
        Me.tsBtnModifier.Image = Global.PrideLio.My.Resources.Resources.modifier
        Me.tsBtnModifier.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnModifier.Name = "tsBtnModifier"
        Me.tsBtnModifier.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnModifier.Size = New System.Drawing.Size(82, 30)
        Me.tsBtnModifier.Text = "&Modifier"
        '
        'tsBtnDupliquer
        '
        Me.tsBtnDupliquer.Image = Global.PrideLio.My.Resources.Resources.dupliquer16x16
        Me.tsBtnDupliquer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnDupliquer.Name = "tsBtnDupliquer"
        Me.tsBtnDupliquer.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnDupliquer.Size = New System.Drawing.Size(89, 30)
        Me.tsBtnDupliquer.Text = "&Dupliquer"
        '
        'tsBtnSupprimer
        '
        Me.tsBtnSupprimer.Image = Global.PrideLio.My.Resources.Resources.supprimer
        Me.tsBtnSupprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnSupprimer.Name = "tsBtnSupprimer"
        Me.tsBtnSupprimer.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnSupprimer.Size = New System.Drawing.Size(92, 30)
        Me.tsBtnSupprimer.Text = "&Supprimer"
        '
        'tsBtnQuitter
        '
        Me.tsBtnQuitter.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsBtnQuitter.Image = Global.PrideLio.My.Resources.Resources.quitter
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
        Me.tsBtnFavoris.Image = Global.PrideLio.My.Resources.Resources.favoris
        Me.tsBtnFavoris.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnFavoris.Name = "tsBtnFavoris"
        Me.tsBtnFavoris.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnFavoris.Size = New System.Drawing.Size(74, 30)
        Me.tsBtnFavoris.Text = "&Favoris"
        '
        'btnReinitialiser
        '
        Me.btnReinitialiser.Image = Global.PrideLio.My.Resources.Resources.Refresh
        Me.btnReinitialiser.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReinitialiser.Location = New System.Drawing.Point(254, 6)
        Me.btnReinitialiser.Name = "btnReinitialiser"
        Me.btnReinitialiser.Size = New System.Drawing.Size(88, 30)
        Me.btnReinitialiser.TabIndex = 51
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
        Me.lblRch.TabIndex = 50
        Me.lblRch.Text = "Recherche : "
        '
        'txtRch
        '
        Me.txtRch.Location = New System.Drawing.Point(87, 12)
        Me.txtRch.Name = "txtRch"
        Me.txtRch.Size = New System.Drawing.Size(161, 20)
        Me.txtRch.TabIndex = 49
        '
        'chkAfficherFavoris
        '
        Me.chkAfficherFavoris.AutoSize = True
        Me.chkAfficherFavoris.Location = New System.Drawing.Point(359, 14)
        Me.chkAfficherFavoris.Name = "chkAfficherFavoris"
        Me.chkAfficherFavoris.Size = New System.Drawing.Size(163, 17)
        Me.chkAfficherFavoris.TabIndex = 52
        Me.chkAfficherFavoris.Text = "Afficher seulement les favoris"
        Me.chkAfficherFavoris.UseVisualStyleBackColor = True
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
        'numIdNourriture
        '
        Me.numIdNourriture.HeaderText = "numIdNourriture"
        Me.numIdNourriture.Name = "numIdNourriture"
        Me.numIdNourriture.ReadOnly = True
        Me.numIdNourriture.Visible = False
        '
        'numIdMarque
        '
        Me.numIdMarque.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.numIdMarque.HeaderText = "numIdMarque"
        Me.numIdMarque.Name = "numIdMarque"
        Me.numIdMarque.ReadOnly = True
        Me.numIdMarque.Visible = False
        Me.numIdMarque.Width = 97
        '
        'libMarque
        '
        Me.libMarque.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.libMarque.HeaderText = "Marque"
        Me.libMarque.Name = "libMarque"
        Me.libMarque.ReadOnly = True
        Me.libMarque.Width = 68
        '
        'Nom
        '
        Me.Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Nom.HeaderText = "Nom"
        Me.Nom.Name = "Nom"
        Me.Nom.ReadOnly = True
        '
        'type
        '
        Me.type.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.type.HeaderText = "Type"
        Me.type.Name = "type"
        Me.type.ReadOnly = True
        Me.type.Width = 56
        '
        'espece
        '
        Me.espece.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.espece.HeaderText = "Espèces"
        Me.espece.Name = "espece"
        Me.espece.ReadOnly = True
        Me.espece.Width = 73
        '
        'notePerso
        '
        Me.notePerso.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.notePerso.HeaderText = "Note personnelle"
        Me.notePerso.Name = "notePerso"
        Me.notePerso.ReadOnly = True
        Me.notePerso.Width = 103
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
        Me.statut.HeaderText = "Statut"
        Me.statut.Name = "statut"
        Me.statut.ReadOnly = True
        Me.statut.Visible = False
        Me.statut.Width = 60
        '
        'FrmNourritureListe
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
        Me.Controls.Add(Me.gbxListeNourriture)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmNourritureListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste des alimentations"
        Me.Controls.SetChildIndex(Me.gbxListeNourriture, 0)
        Me.Controls.SetChildIndex(Me.txtRch, 0)
        Me.Controls.SetChildIndex(Me.lblRch, 0)
        Me.Controls.SetChildIndex(Me.btnReinitialiser, 0)
        Me.Controls.SetChildIndex(Me.chkAfficherFavoris, 0)
        CType(Me.dgvNourriture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.gbxListeNourriture.ResumeLayout(False)
        Me.gbxListeNourriture.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvNourriture As Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup
    Friend WithEvents gbxListeNourriture As System.Windows.Forms.GroupBox
    Friend WithEvents NomMarqueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotePersoMarqueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentaireMarqueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnReinitialiser As System.Windows.Forms.Button
    Friend WithEvents lblRch As System.Windows.Forms.Label
    Friend WithEvents txtRch As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsBtnAjouter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnModifier As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnDupliquer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnSupprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnQuitter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsBtnFavoris As System.Windows.Forms.ToolStripButton
    Friend WithEvents chkAfficherFavoris As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiAjouter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiModifier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDupliquer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiFavoris As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colFavoris As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents colFavorisString As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numIdNourriture As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numIdMarque As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents libMarque As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents espece As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents notePerso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents commentaire As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents statut As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
