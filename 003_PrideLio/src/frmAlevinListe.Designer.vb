<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlevinListe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlevinListe))
        Me.dgvAlevins = New Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup()
        Me.numIdAlevin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdAqua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.aquarium = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdMale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pere = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIdMere = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mere = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomSci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sexe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.taille = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dateNaissance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.commentaire = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAjouter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiModifier = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiDupliquer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupprimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiTransferer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiCreerPoisson = New System.Windows.Forms.ToolStripMenuItem()
        Me.gbxListeAlevins = New System.Windows.Forms.GroupBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsBtnAjouter = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnModifier = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDupliquer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnSupprimer = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnTransfert = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsBtnCreerPoisson = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnQuitter = New System.Windows.Forms.ToolStripButton()
        CType(Me.dgvAlevins, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.gbxListeAlevins.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvAlevins
        '
        Me.dgvAlevins.AllowUserToAddRows = False
        Me.dgvAlevins.AllowUserToDeleteRows = False
        Me.dgvAlevins.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.dgvAlevins.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvAlevins.CollapseIcon = My.Resources.Resources.CollapseIcon
        Me.dgvAlevins.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAlevins.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.numIdAlevin, Me.numIdAqua, Me.aquarium, Me.numIdMale, Me.pere, Me.numIdMere, Me.Mere, Me.nom, Me.nomSci, Me.sexe, Me.taille, Me.dateNaissance, Me.commentaire, Me.statut})
        Me.dgvAlevins.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgvAlevins.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvAlevins.ExpandIcon = My.Resources.Resources.ExpandIcon
        Me.dgvAlevins.Location = New System.Drawing.Point(3, 16)
        Me.dgvAlevins.Name = "dgvAlevins"
        Me.dgvAlevins.ReadOnly = True
        Me.dgvAlevins.RowHeadersVisible = False
        Me.dgvAlevins.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvAlevins.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAlevins.Size = New System.Drawing.Size(953, 436)
        Me.dgvAlevins.TabIndex = 0
        '
        'numIdAlevin
        '
        Me.numIdAlevin.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.numIdAlevin.HeaderText = "numIdAlevin"
        Me.numIdAlevin.Name = "numIdAlevin"
        Me.numIdAlevin.ReadOnly = True
        Me.numIdAlevin.Visible = False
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
        'numIdMale
        '
        Me.numIdMale.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.numIdMale.HeaderText = "numIdMale"
        Me.numIdMale.Name = "numIdMale"
        Me.numIdMale.ReadOnly = True
        Me.numIdMale.Visible = False
        '
        'pere
        '
        Me.pere.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.pere.HeaderText = "Père"
        Me.pere.Name = "pere"
        Me.pere.ReadOnly = True
        Me.pere.Width = 54
        '
        'numIdMere
        '
        Me.numIdMere.HeaderText = "numIdMere"
        Me.numIdMere.Name = "numIdMere"
        Me.numIdMere.ReadOnly = True
        Me.numIdMere.Visible = False
        '
        'Mere
        '
        Me.Mere.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Mere.HeaderText = "Mère"
        Me.Mere.Name = "Mere"
        Me.Mere.ReadOnly = True
        Me.Mere.Width = 56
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
        'dateNaissance
        '
        Me.dateNaissance.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.dateNaissance.HeaderText = "Date Naissance"
        Me.dateNaissance.Name = "dateNaissance"
        Me.dateNaissance.ReadOnly = True
        Me.dateNaissance.Width = 99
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
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAjouter, Me.tsmiModifier, Me.tsmiDupliquer, Me.tsmiSupprimer, Me.tsmiTransferer, Me.ToolStripSeparator2, Me.tsmiCreerPoisson})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(147, 142)
        '
        'tsmiAjouter
        '
        Me.tsmiAjouter.Image = My.Resources.Resources.ajouter
        Me.tsmiAjouter.Name = "tsmiAjouter"
        Me.tsmiAjouter.Size = New System.Drawing.Size(146, 22)
        Me.tsmiAjouter.Text = "&Ajouter"
        '
        'tsmiModifier
        '
        Me.tsmiModifier.Image = My.Resources.Resources.modifier
        Me.tsmiModifier.Name = "tsmiModifier"
        Me.tsmiModifier.Size = New System.Drawing.Size(146, 22)
        Me.tsmiModifier.Text = "&Modifier"
        '
        'tsmiDupliquer
        '
        Me.tsmiDupliquer.Image = My.Resources.Resources.dupliquer16x16
        Me.tsmiDupliquer.Name = "tsmiDupliquer"
        Me.tsmiDupliquer.Size = New System.Drawing.Size(146, 22)
        Me.tsmiDupliquer.Text = "&Dupliquer"
        '
        'tsmiSupprimer
        '
        Me.tsmiSupprimer.Image = My.Resources.Resources.supprimer
        Me.tsmiSupprimer.Name = "tsmiSupprimer"
        Me.tsmiSupprimer.Size = New System.Drawing.Size(146, 22)
        Me.tsmiSupprimer.Text = "&Supprimer"
        '
        'tsmiTransferer
        '
        Me.tsmiTransferer.Image = My.Resources.Resources.transfert
        Me.tsmiTransferer.Name = "tsmiTransferer"
        Me.tsmiTransferer.Size = New System.Drawing.Size(146, 22)
        Me.tsmiTransferer.Text = "&Transférer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(143, 6)
        '
        'tsmiCreerPoisson
        '
        Me.tsmiCreerPoisson.Image = My.Resources.Resources.poissons16x16
        Me.tsmiCreerPoisson.Name = "tsmiCreerPoisson"
        Me.tsmiCreerPoisson.Size = New System.Drawing.Size(146, 22)
        Me.tsmiCreerPoisson.Text = "&Créer poisson"
        '
        'gbxListeAlevins
        '
        Me.gbxListeAlevins.Controls.Add(Me.dgvAlevins)
        Me.gbxListeAlevins.Controls.Add(Me.ToolStrip1)
        Me.gbxListeAlevins.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxListeAlevins.Location = New System.Drawing.Point(0, 0)
        Me.gbxListeAlevins.Name = "gbxListeAlevins"
        Me.gbxListeAlevins.Size = New System.Drawing.Size(959, 488)
        Me.gbxListeAlevins.TabIndex = 0
        Me.gbxListeAlevins.TabStop = False
        Me.gbxListeAlevins.Text = "Listes des alevins"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightBlue
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnAjouter, Me.tsBtnModifier, Me.tsBtnDupliquer, Me.tsBtnSupprimer, Me.tsBtnTransfert, Me.ToolStripSeparator1, Me.tsBtnCreerPoisson, Me.tsBtnQuitter})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 452)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(953, 33)
        Me.ToolStrip1.TabIndex = 1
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 33)
        '
        'tsBtnCreerPoisson
        '
        Me.tsBtnCreerPoisson.Image = My.Resources.Resources.poissons16x16
        Me.tsBtnCreerPoisson.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnCreerPoisson.Name = "tsBtnCreerPoisson"
        Me.tsBtnCreerPoisson.Padding = New System.Windows.Forms.Padding(5)
        Me.tsBtnCreerPoisson.Size = New System.Drawing.Size(109, 30)
        Me.tsBtnCreerPoisson.Text = "&Créer poisson"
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
        'frmAlevinListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnQuitterInvisible
        Me.ClientSize = New System.Drawing.Size(959, 512)
        Me.Controls.Add(Me.gbxListeAlevins)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAlevinListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Liste des alevins"
        Me.Controls.SetChildIndex(Me.gbxListeAlevins, 0)
        CType(Me.dgvAlevins, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.gbxListeAlevins.ResumeLayout(False)
        Me.gbxListeAlevins.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvAlevins As Obmetor.Common.DataGridViewGroupStyleControls.DataGridViewGroup
    Friend WithEvents gbxListeAlevins As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsBtnAjouter As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnModifier As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnDupliquer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnSupprimer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsBtnCreerPoisson As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnQuitter As System.Windows.Forms.ToolStripButton
    Friend WithEvents numIdAlevin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numIdAqua As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents aquarium As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numIdMale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pere As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents numIdMere As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mere As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nomSci As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sexe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents taille As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dateNaissance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents commentaire As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents statut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsBtnTransfert As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiAjouter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiModifier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDupliquer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSupprimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiTransferer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiCreerPoisson As System.Windows.Forms.ToolStripMenuItem
End Class
